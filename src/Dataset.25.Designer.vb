Option Strict Off
Option Explicit On

Partial Public Class Dataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class VIEW_Student_MasterRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Permanentaddress() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_Student_Master.PermanentaddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Permanentaddress' in table 'VIEW_Student_Master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_Student_Master.PermanentaddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Physicalstatus() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_Student_Master.PhysicalstatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Physicalstatus' in table 'VIEW_Student_Master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_Student_Master.PhysicalstatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Study() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_Student_Master.StudyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Study' in table 'VIEW_Student_Master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_Student_Master.StudyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Images() As Byte()
            Get
                If Me.IsImagesNull Then
                    Return CType(Nothing,Byte())
                Else
                    Return CType(Me(Me.tableVIEW_Student_Master.ImagesColumn),Byte())
                End If
            End Get
            Set
                Me(Me.tableVIEW_Student_Master.ImagesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Logo() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_Student_Master.LogoColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Logo' in table 'VIEW_Student_Master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_Student_Master.LogoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DOBName() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_Student_Master.DOBNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DOBName' in table 'VIEW_Student_Master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_Student_Master.DOBNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AdmissionClass() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_Student_Master.AdmissionClassColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AdmissionClass' in table 'VIEW_Student_Master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_Student_Master.AdmissionClassColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ReleaveClass() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_Student_Master.ReleaveClassColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReleaveClass' in table 'VIEW_Student_Master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_Student_Master.ReleaveClassColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ReleaveDate() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_Student_Master.ReleaveDateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReleaveDate' in table 'VIEW_Student_Master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_Student_Master.ReleaveDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Promotion() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_Student_Master.PromotionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Promotion' in table 'VIEW_Student_Master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_Student_Master.PromotionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Scholorship() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_Student_Master.ScholorshipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Scholorship' in table 'VIEW_Student_Master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_Student_Master.ScholorshipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MedicalInspection() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_Student_Master.MedicalInspectionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MedicalInspection' in table 'VIEW_Student_Master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_Student_Master.MedicalInspectionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TCApplyDate() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_Student_Master.TCApplyDateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TCApplyDate' in table 'VIEW_Student_Master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_Student_Master.TCApplyDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TCDate() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_Student_Master.TCDateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TCDate' in table 'VIEW_Student_Master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_Student_Master.TCDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AcademicYear() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_Student_Master.AcademicYearColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcademicYear' in table 'VIEW_Student_Master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_Student_Master.AcademicYearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mothertongue() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_Student_Master.MothertongueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mothertongue' in table 'VIEW_Student_Master' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_Student_Master.MothertongueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MediumofInstruction() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_Student_Master.MediumofInstructionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MediumofInstruction' in table 'VIEW_Student_Master' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_Student_Master.MediumofInstructionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AdmissionDatename() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_Student_Master.AdmissionDatenameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AdmissionDatename' in table 'VIEW_Student_Master' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_Student_Master.AdmissionDatenameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Standardstudied() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_Student_Master.StandardstudiedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Standardstudied' in table 'VIEW_Student_Master' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_Student_Master.StandardstudiedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SerialNo() As Long
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_Student_Master.SerialNoColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SerialNo' in table 'VIEW_Student_Master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_Student_Master.SerialNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TC() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_Student_Master.TCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TC' in table 'VIEW_Student_Master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_Student_Master.TCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Birthcertificate() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_Student_Master.BirthcertificateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Birthcertificate' in table 'VIEW_Student_Master' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_Student_Master.BirthcertificateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Communitycertificate() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_Student_Master.CommunitycertificateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Communitycertificate' in table 'VIEW_Student_Master' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_Student_Master.CommunitycertificateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Marksheet() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_Student_Master.MarksheetColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Marksheet' in table 'VIEW_Student_Master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_Student_Master.MarksheetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Certify() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_Student_Master.CertifyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Certify' in table 'VIEW_Student_Master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_Student_Master.CertifyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Markinfo() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_Student_Master.MarkinfoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Markinfo' in table 'VIEW_Student_Master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_Student_Master.MarkinfoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tamilname() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_Student_Master.TamilnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tamilname' in table 'VIEW_Student_Master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_Student_Master.TamilnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Conduct() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_Student_Master.ConductColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Conduct' in table 'VIEW_Student_Master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_Student_Master.ConductColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property City() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_Student_Master.CityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'City' in table 'VIEW_Student_Master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_Student_Master.CityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Groupfield() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_Student_Master.GroupfieldColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Groupfield' in table 'VIEW_Student_Master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_Student_Master.GroupfieldColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fathername() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_Student_Master.FathernameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fathername' in table 'VIEW_Student_Master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_Student_Master.FathernameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RTE() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_Student_Master.RTEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RTE' in table 'VIEW_Student_Master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_Student_Master.RTEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSchoolNameNull() As Boolean
            Return Me.IsNull(Me.tableVIEW_Student_Master.SchoolNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSchoolNameNull()
            Me(Me.tableVIEW_Student_Master.SchoolNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSchoolAddress1Null() As Boolean
            Return Me.IsNull(Me.tableVIEW_Student_Master.SchoolAddress1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSchoolAddress1Null()
            Me(Me.tableVIEW_Student_Master.SchoolAddress1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSchoolAddress2Null() As Boolean
            Return Me.IsNull(Me.tableVIEW_Student_Master.SchoolAddress2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSchoolAddress2Null()
            Me(Me.tableVIEW_Student_Master.SchoolAddress2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAdmissionNoNull() As Boolean
            Return Me.IsNull(Me.tableVIEW_Student_Master.AdmissionNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAdmissionNoNull()
            Me(Me.tableVIEW_Student_Master.AdmissionNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNameNull() As Boolean
            Return Me.IsNull(Me.tableVIEW_Student_Master.NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNameNull()
            Me(Me.tableVIEW_Student_Master.NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAdmissionDateNull() As Boolean
            Return Me.IsNull(Me.tableVIEW_Student_Master.AdmissionDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAdmissionDateNull()
            Me(Me.tableVIEW_Student_Master.AdmissionDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRollNoNull() As Boolean
            Return Me.IsNull(Me.tableVIEW_Student_Master.RollNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRollNoNull()
            Me(Me.tableVIEW_Student_Master.RollNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPhoneNull() As Boolean
            Return Me.IsNull(Me.tableVIEW_Student_Master.PhoneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPhoneNull()
            Me(Me.tableVIEW_Student_Master.PhoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_ClassNull() As Boolean
            Return Me.IsNull(Me.tableVIEW_Student_Master.ClassColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_ClassNull()
            Me(Me.tableVIEW_Student_Master.ClassColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSectionNull() As Boolean
            Return Me.IsNull(Me.tableVIEW_Student_Master.SectionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSectionNull()
            Me(Me.tableVIEW_Student_Master.SectionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGenderNull() As Boolean
            Return Me.IsNull(Me.tableVIEW_Student_Master.GenderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGenderNull()
            Me(Me.tableVIEW_Student_Master.GenderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGroupdataNull() As Boolean
            Return Me.IsNull(Me.tableVIEW_Student_Master.GroupdataColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGroupdataNull()
            Me(Me.tableVIEW_Student_Master.GroupdataColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBusNull() As Boolean
            Return Me.IsNull(Me.tableVIEW_Student_Master.BusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBusNull()
            Me(Me.tableVIEW_Student_Master.BusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBusRouteNull() As Boolean
            Return Me.IsNull(Me.tableVIEW_Student_Master.BusRouteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBusRouteNull()
            Me(Me.tableVIEW_Student_Master.BusRouteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBusJoinDateNull() As Boolean
            Return Me.IsNull(Me.tableVIEW_Student_Master.BusJoinDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBusJoinDateNull()
            Me(Me.tableVIEW_Student_Master.BusJoinDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHostelNull() As Boolean
            Return Me.IsNull(Me.tableVIEW_Student_Master.HostelColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHostelNull()
            Me(Me.tableVIEW_Student_Master.HostelColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHostelRoomNoNull() As Boolean
            Return Me.IsNull(Me.tableVIEW_Student_Master.HostelRoomNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHostelRoomNoNull()
            Me(Me.tableVIEW_Student_Master.HostelRoomNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHostelJoindateNull() As Boolean
            Return Me.IsNull(Me.tableVIEW_Student_Master.HostelJoindateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHostelJoindateNull()
            Me(Me.tableVIEW_Student_Master.HostelJoindateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFatherNull() As Boolean
            Return Me.IsNull(Me.tableVIEW_Student_Master.FatherColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFatherNull()
            Me(Me.tableVIEW_Student_Master.FatherColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMotherNull() As Boolean
            Return Me.IsNull(Me.tableVIEW_Student_Master.MotherColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMotherNull()
            Me(Me.tableVIEW_Student_Master.MotherColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
