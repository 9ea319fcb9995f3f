Partial Public Class Dataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class VIEW_Student_MasterDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AdmissionDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAdmissionDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RollNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRollNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPhone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ClassColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClass
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SectionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GenderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGender
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GroupdataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGroupdata
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BusRouteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBusRoute
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BusJoinDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBusJoinDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HostelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHostel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HostelRoomNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHostelRoomNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HostelJoindateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHostelJoindate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FatherColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFather
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MotherColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMother
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ParentsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnParents
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FatherdetailsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFatherdetails
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MotherdetailsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMotherdetails
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Course1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCourse1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Course2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCourse2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Course3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCourse3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Coursedetails1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCoursedetails1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Coursedetails2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCoursedetails2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Coursedetails3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCoursedetails3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CasteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCaste
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SubcasteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubcaste
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CommunityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCommunity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ReligionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReligion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dobColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndob
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MailIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMailID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BloodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBlood
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IdentityMarksColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdentityMarks
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PresentaddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPresentaddress
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PermanentaddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPermanentaddress
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PhysicalstatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPhysicalstatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StudyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStudy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ImagesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImages
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LogoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLogo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DOBNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDOBName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AdmissionClassColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAdmissionClass
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ReleaveClassColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReleaveClass
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ReleaveDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReleaveDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PromotionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPromotion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ScholorshipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnScholorship
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MedicalInspectionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMedicalInspection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TCApplyDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTCApplyDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TCDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTCDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AcademicYearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcademicYear
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MothertongueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMothertongue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MediumofInstructionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMediumofInstruction
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AdmissionDatenameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAdmissionDatename
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StandardstudiedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStandardstudied
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SerialNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerialNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BirthcertificateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBirthcertificate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CommunitycertificateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCommunitycertificate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MarksheetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMarksheet
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CertifyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCertify
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MarkinfoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMarkinfo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TamilnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTamilname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ConductColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConduct
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GroupfieldColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGroupfield
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FathernameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFathername
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RTEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRTE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As VIEW_Student_MasterRow
            Get
                Return CType(Me.Rows(index),VIEW_Student_MasterRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddVIEW_Student_MasterRow(ByVal row As VIEW_Student_MasterRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddVIEW_Student_MasterRow( _
                    ByVal SchoolName As String,  _
                    ByVal SchoolAddress1 As String,  _
                    ByVal SchoolAddress2 As String,  _
                    ByVal AdmissionNo As String,  _
                    ByVal Name As String,  _
                    ByVal AdmissionDate As String,  _
                    ByVal RollNo As String,  _
                    ByVal Phone As String,  _
                    ByVal _Class As String,  _
                    ByVal Section As String,  _
                    ByVal Gender As String,  _
                    ByVal Groupdata As String,  _
                    ByVal Bus As String,  _
                    ByVal BusRoute As String,  _
                    ByVal BusJoinDate As String,  _
                    ByVal Hostel As String,  _
                    ByVal HostelRoomNo As String,  _
                    ByVal HostelJoindate As Date,  _
                    ByVal Father As String,  _
                    ByVal Mother As String,  _
                    ByVal Parents As String,  _
                    ByVal Fatherdetails As String,  _
                    ByVal Motherdetails As String,  _
                    ByVal Course1 As String,  _
                    ByVal Course2 As String,  _
                    ByVal Course3 As String,  _
                    ByVal Coursedetails1 As String,  _
                    ByVal Coursedetails2 As String,  _
                    ByVal Coursedetails3 As String,  _
                    ByVal Caste As String,  _
                    ByVal Subcaste As String,  _
                    ByVal Community As String,  _
                    ByVal Religion As String,  _
                    ByVal dob As String,  _
                    ByVal MailID As String,  _
                    ByVal Blood As String,  _
                    ByVal IdentityMarks As String,  _
                    ByVal Presentaddress As String,  _
                    ByVal Permanentaddress As String,  _
                    ByVal Physicalstatus As String,  _
                    ByVal Study As String,  _
                    ByVal Images() As Byte,  _
                    ByVal Logo() As Byte,  _
                    ByVal DOBName As String,  _
                    ByVal AdmissionClass As String,  _
                    ByVal ReleaveClass As String,  _
                    ByVal ReleaveDate As String,  _
                    ByVal Promotion As String,  _
                    ByVal Scholorship As String,  _
                    ByVal MedicalInspection As String,  _
                    ByVal TCApplyDate As String,  _
                    ByVal TCDate As String,  _
                    ByVal AcademicYear As String,  _
                    ByVal Mothertongue As String,  _
                    ByVal MediumofInstruction As String,  _
                    ByVal AdmissionDatename As String,  _
                    ByVal Standardstudied As String,  _
                    ByVal SerialNo As Long,  _
                    ByVal TC As String,  _
                    ByVal Birthcertificate As String,  _
                    ByVal Communitycertificate As String,  _
                    ByVal Marksheet As String,  _
                    ByVal Certify As String,  _
                    ByVal Markinfo As String,  _
                    ByVal Tamilname As String,  _
                    ByVal Conduct As String,  _
                    ByVal City As String,  _
                    ByVal Groupfield As String,  _
                    ByVal Fathername As String,  _
                    ByVal RTE As String) As VIEW_Student_MasterRow
            Dim rowVIEW_Student_MasterRow As VIEW_Student_MasterRow = CType(Me.NewRow,VIEW_Student_MasterRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, SchoolName, SchoolAddress1, SchoolAddress2, AdmissionNo, Name, AdmissionDate, RollNo, Phone, _Class, Section, Gender, Groupdata, Bus, BusRoute, BusJoinDate, Hostel, HostelRoomNo, HostelJoindate, Father, Mother, Parents, Fatherdetails, Motherdetails, Course1, Course2, Course3, Coursedetails1, Coursedetails2, Coursedetails3, Caste, Subcaste, Community, Religion, dob, MailID, Blood, IdentityMarks, Presentaddress, Permanentaddress, Physicalstatus, Study, Images, Logo, DOBName, AdmissionClass, ReleaveClass, ReleaveDate, Promotion, Scholorship, MedicalInspection, TCApplyDate, TCDate, AcademicYear, Mothertongue, MediumofInstruction, AdmissionDatename, Standardstudied, SerialNo, TC, Birthcertificate, Communitycertificate, Marksheet, Certify, Markinfo, Tamilname, Conduct, City, Groupfield, Fathername, RTE}
            rowVIEW_Student_MasterRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowVIEW_Student_MasterRow)
            Return rowVIEW_Student_MasterRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Long) As VIEW_Student_MasterRow
            Return CType(Me.Rows.Find(New Object() {ID}),VIEW_Student_MasterRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As VIEW_Student_MasterDataTable = CType(MyBase.Clone,VIEW_Student_MasterDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New VIEW_Student_MasterDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnSchoolName = MyBase.Columns("SchoolName")
            Me.columnSchoolAddress1 = MyBase.Columns("SchoolAddress1")
            Me.columnSchoolAddress2 = MyBase.Columns("SchoolAddress2")
            Me.columnAdmissionNo = MyBase.Columns("AdmissionNo")
            Me.columnName = MyBase.Columns("Name")
            Me.columnAdmissionDate = MyBase.Columns("AdmissionDate")
            Me.columnRollNo = MyBase.Columns("RollNo")
            Me.columnPhone = MyBase.Columns("Phone")
            Me.columnClass = MyBase.Columns("Class")
            Me.columnSection = MyBase.Columns("Section")
            Me.columnGender = MyBase.Columns("Gender")
            Me.columnGroupdata = MyBase.Columns("Groupdata")
            Me.columnBus = MyBase.Columns("Bus")
            Me.columnBusRoute = MyBase.Columns("BusRoute")
            Me.columnBusJoinDate = MyBase.Columns("BusJoinDate")
            Me.columnHostel = MyBase.Columns("Hostel")
            Me.columnHostelRoomNo = MyBase.Columns("HostelRoomNo")
            Me.columnHostelJoindate = MyBase.Columns("HostelJoindate")
            Me.columnFather = MyBase.Columns("Father")
            Me.columnMother = MyBase.Columns("Mother")
            Me.columnParents = MyBase.Columns("Parents")
            Me.columnFatherdetails = MyBase.Columns("Fatherdetails")
            Me.columnMotherdetails = MyBase.Columns("Motherdetails")
            Me.columnCourse1 = MyBase.Columns("Course1")
            Me.columnCourse2 = MyBase.Columns("Course2")
            Me.columnCourse3 = MyBase.Columns("Course3")
            Me.columnCoursedetails1 = MyBase.Columns("Coursedetails1")
            Me.columnCoursedetails2 = MyBase.Columns("Coursedetails2")
            Me.columnCoursedetails3 = MyBase.Columns("Coursedetails3")
            Me.columnCaste = MyBase.Columns("Caste")
            Me.columnSubcaste = MyBase.Columns("Subcaste")
            Me.columnCommunity = MyBase.Columns("Community")
            Me.columnReligion = MyBase.Columns("Religion")
            Me.columndob = MyBase.Columns("dob")
            Me.columnMailID = MyBase.Columns("MailID")
            Me.columnBlood = MyBase.Columns("Blood")
            Me.columnIdentityMarks = MyBase.Columns("IdentityMarks")
            Me.columnPresentaddress = MyBase.Columns("Presentaddress")
            Me.columnPermanentaddress = MyBase.Columns("Permanentaddress")
            Me.columnPhysicalstatus = MyBase.Columns("Physicalstatus")
            Me.columnStudy = MyBase.Columns("Study")
            Me.columnImages = MyBase.Columns("Images")
            Me.columnLogo = MyBase.Columns("Logo")
            Me.columnDOBName = MyBase.Columns("DOBName")
            Me.columnAdmissionClass = MyBase.Columns("AdmissionClass")
            Me.columnReleaveClass = MyBase.Columns("ReleaveClass")
            Me.columnReleaveDate = MyBase.Columns("ReleaveDate")
            Me.columnPromotion = MyBase.Columns("Promotion")
            Me.columnScholorship = MyBase.Columns("Scholorship")
            Me.columnMedicalInspection = MyBase.Columns("MedicalInspection")
            Me.columnTCApplyDate = MyBase.Columns("TCApplyDate")
            Me.columnTCDate = MyBase.Columns("TCDate")
            Me.columnAcademicYear = MyBase.Columns("AcademicYear")
            Me.columnMothertongue = MyBase.Columns("Mothertongue")
            Me.columnMediumofInstruction = MyBase.Columns("MediumofInstruction")
            Me.columnAdmissionDatename = MyBase.Columns("AdmissionDatename")
            Me.columnStandardstudied = MyBase.Columns("Standardstudied")
            Me.columnSerialNo = MyBase.Columns("SerialNo")
            Me.columnTC = MyBase.Columns("TC")
            Me.columnBirthcertificate = MyBase.Columns("Birthcertificate")
            Me.columnCommunitycertificate = MyBase.Columns("Communitycertificate")
            Me.columnMarksheet = MyBase.Columns("Marksheet")
            Me.columnCertify = MyBase.Columns("Certify")
            Me.columnMarkinfo = MyBase.Columns("Markinfo")
            Me.columnTamilname = MyBase.Columns("Tamilname")
            Me.columnConduct = MyBase.Columns("Conduct")
            Me.columnCity = MyBase.Columns("City")
            Me.columnGroupfield = MyBase.Columns("Groupfield")
            Me.columnFathername = MyBase.Columns("Fathername")
            Me.columnRTE = MyBase.Columns("RTE")
        End Sub
        
    End Class
    
End Class
