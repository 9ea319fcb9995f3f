Option Strict Off
Option Explicit On

Partial Public Class Dataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TransferCertificateDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RollNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRollNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SchoolColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSchool
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DistrictColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDistrict
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CasteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCaste
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ImagesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImages
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MBCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMBC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CCTOSCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCCTOSC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LogoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLogo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDentityMarksColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDentityMarks
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDentityMarks2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDentityMarks2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DOBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDOB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AdmissionDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAdmissionDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ReleaveclassColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReleaveclass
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
        Public ReadOnly Property ReleavedateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReleavedate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ContactColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContact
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
        Public ReadOnly Property StudiedschoolColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStudiedschool
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StudiedyearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStudiedyear
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StudiedclassColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStudiedclass
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FirstlanguageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFirstlanguage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CertificateNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCertificateNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MediumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMedium
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CertificateDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCertificateDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RegisternoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRegisterno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TMRCodeNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTMRCodeNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VOCATIONALCOURSEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVOCATIONALCOURSE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GENERALCOURSEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGENERALCOURSE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COURSEOFFERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOURSEOFFER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EmisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmis
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DNCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDNC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RevenueDistrictColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRevenueDistrict
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EducationDistrictColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEducationDistrict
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TransferCertificateRow
            Get
                Return CType(Me.Rows(index),TransferCertificateRow)
            End Get
        End Property
        
        Public Event TransferCertificateRowChanging As TransferCertificateRowChangeEventHandler
        
        Public Event TransferCertificateRowChanged As TransferCertificateRowChangeEventHandler
        
        Public Event TransferCertificateRowDeleting As TransferCertificateRowChangeEventHandler
        
        Public Event TransferCertificateRowDeleted As TransferCertificateRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTransferCertificateRow(ByVal row As TransferCertificateRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTransferCertificateRow( _
                    ByVal SNo As String,  _
                    ByVal _
                    AdmissionNo As String,  _
                    ByVal Address As String,  _
                    ByVal Father As String,  _
                    ByVal Name As String,  _
                    ByVal _
                    _Class As String,  _
                    ByVal GENDER As String,  _
                    ByVal Section As String,  _
                    ByVal RollNo As String,  _
                    ByVal School As String,  _
                    ByVal District As String,  _
                    ByVal Caste As String,  _
                    ByVal Images() As Byte,  _
                    ByVal SC As String,  _
                    ByVal BC As String,  _
                    ByVal MBC As String,  _
                    ByVal CCTOSC As String,  _
                    ByVal OC As String,  _
                    ByVal Logo() As Byte,  _
                    ByVal IDentityMarks As String,  _
                    ByVal IDentityMarks2 As String,  _
                    ByVal DOB As String,  _
                    ByVal AdmissionDate As String,  _
                    ByVal Releaveclass As String,  _
                    ByVal Promotion As String,  _
                    ByVal Scholorship As String,  _
                    ByVal MedicalInspection As String,  _
                    ByVal Releavedate As String,  _
                    ByVal Contact As String,  _
                    ByVal TCApplyDate As String,  _
                    ByVal TCDate As String,  _
                    ByVal Studiedschool As String,  _
                    ByVal Studiedyear As String,  _
                    ByVal Studiedclass As String,  _
                    ByVal Firstlanguage As String,  _
                    ByVal CertificateNo As String,  _
                    ByVal Medium As String,  _
                    ByVal CertificateDate As String,  _
                    ByVal Registerno As String,  _
                    ByVal TMRCodeNo As String,  _
                    ByVal VOCATIONALCOURSE As String,  _
                    ByVal GENERALCOURSE As String,  _
                    ByVal COURSEOFFER As String,  _
                    ByVal Emis As String,  _
                    ByVal DNC As String,  _
                    ByVal RevenueDistrict As String,  _
                    ByVal EducationDistrict As String) As TransferCertificateRow
            Dim rowTransferCertificateRow As TransferCertificateRow = CType(Me.NewRow,TransferCertificateRow)
            Dim columnValuesArray() As Object = New Object() {SNo, AdmissionNo, Address, Father, Name, _Class, GENDER, Section, RollNo, School, District, Caste, Images, SC, BC, MBC, CCTOSC, OC, Logo, IDentityMarks, IDentityMarks2, DOB, AdmissionDate, Releaveclass, Promotion, Scholorship, MedicalInspection, Releavedate, Contact, TCApplyDate, TCDate, Studiedschool, Studiedyear, Studiedclass, Firstlanguage, CertificateNo, Medium, CertificateDate, Registerno, TMRCodeNo, VOCATIONALCOURSE, GENERALCOURSE, COURSEOFFER, Emis, DNC, RevenueDistrict, EducationDistrict}
            rowTransferCertificateRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTransferCertificateRow)
            Return rowTransferCertificateRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBySNo(ByVal SNo As String) As TransferCertificateRow
            Return CType(Me.Rows.Find(New Object() {SNo}),TransferCertificateRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TransferCertificateDataTable = CType(MyBase.Clone,TransferCertificateDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TransferCertificateDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnSNo = MyBase.Columns("SNo")
            Me.columnAdmissionNo = MyBase.Columns("AdmissionNo")
            Me.columnAddress = MyBase.Columns("Address")
            Me.columnFather = MyBase.Columns("Father")
            Me.columnName = MyBase.Columns("Name")
            Me.columnClass = MyBase.Columns("Class")
            Me.columnGENDER = MyBase.Columns("GENDER")
            Me.columnSection = MyBase.Columns("Section")
            Me.columnRollNo = MyBase.Columns("RollNo")
            Me.columnSchool = MyBase.Columns("School")
            Me.columnDistrict = MyBase.Columns("District")
            Me.columnCaste = MyBase.Columns("Caste")
            Me.columnImages = MyBase.Columns("Images")
            Me.columnSC = MyBase.Columns("SC")
            Me.columnBC = MyBase.Columns("BC")
            Me.columnMBC = MyBase.Columns("MBC")
            Me.columnCCTOSC = MyBase.Columns("CCTOSC")
            Me.columnOC = MyBase.Columns("OC")
            Me.columnLogo = MyBase.Columns("Logo")
            Me.columnIDentityMarks = MyBase.Columns("IDentityMarks")
            Me.columnIDentityMarks2 = MyBase.Columns("IDentityMarks2")
            Me.columnDOB = MyBase.Columns("DOB")
            Me.columnAdmissionDate = MyBase.Columns("AdmissionDate")
            Me.columnReleaveclass = MyBase.Columns("Releaveclass")
            Me.columnPromotion = MyBase.Columns("Promotion")
            Me.columnScholorship = MyBase.Columns("Scholorship")
            Me.columnMedicalInspection = MyBase.Columns("MedicalInspection")
            Me.columnReleavedate = MyBase.Columns("Releavedate")
            Me.columnContact = MyBase.Columns("Contact")
            Me.columnTCApplyDate = MyBase.Columns("TCApplyDate")
            Me.columnTCDate = MyBase.Columns("TCDate")
            Me.columnStudiedschool = MyBase.Columns("Studiedschool")
            Me.columnStudiedyear = MyBase.Columns("Studiedyear")
            Me.columnStudiedclass = MyBase.Columns("Studiedclass")
            Me.columnFirstlanguage = MyBase.Columns("Firstlanguage")
            Me.columnCertificateNo = MyBase.Columns("CertificateNo")
            Me.columnMedium = MyBase.Columns("Medium")
            Me.columnCertificateDate = MyBase.Columns("CertificateDate")
            Me.columnRegisterno = MyBase.Columns("Registerno")
            Me.columnTMRCodeNo = MyBase.Columns("TMRCodeNo")
            Me.columnVOCATIONALCOURSE = MyBase.Columns("VOCATIONALCOURSE")
            Me.columnGENERALCOURSE = MyBase.Columns("GENERALCOURSE")
            Me.columnCOURSEOFFER = MyBase.Columns("COURSEOFFER")
            Me.columnEmis = MyBase.Columns("Emis")
            Me.columnDNC = MyBase.Columns("DNC")
            Me.columnRevenueDistrict = MyBase.Columns("RevenueDistrict")
            Me.columnEducationDistrict = MyBase.Columns("EducationDistrict")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnSNo = New Global.System.Data.DataColumn("SNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSNo)
            Me.columnAdmissionNo = New Global.System.Data.DataColumn("AdmissionNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdmissionNo)
            Me.columnAddress = New Global.System.Data.DataColumn("Address", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress)
            Me.columnFather = New Global.System.Data.DataColumn("Father", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFather)
            Me.columnName = New Global.System.Data.DataColumn("Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName)
            Me.columnClass = New Global.System.Data.DataColumn("Class", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnClass.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "ClassColumn")
            Me.columnClass.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnClass")
            Me.columnClass.ExtendedProperties.Add("Generator_UserColumnName", "Class")
            MyBase.Columns.Add(Me.columnClass)
            Me.columnGENDER = New Global.System.Data.DataColumn("GENDER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGENDER)
            Me.columnSection = New Global.System.Data.DataColumn("Section", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSection)
            Me.columnRollNo = New Global.System.Data.DataColumn("RollNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRollNo)
            Me.columnSchool = New Global.System.Data.DataColumn("School", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchool)
            Me.columnDistrict = New Global.System.Data.DataColumn("District", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDistrict)
            Me.columnCaste = New Global.System.Data.DataColumn("Caste", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCaste)
            Me.columnImages = New Global.System.Data.DataColumn("Images", GetType(System.Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImages)
            Me.columnSC = New Global.System.Data.DataColumn("SC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSC)
            Me.columnBC = New Global.System.Data.DataColumn("BC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBC)
            Me.columnMBC = New Global.System.Data.DataColumn("MBC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMBC)
            Me.columnCCTOSC = New Global.System.Data.DataColumn("CCTOSC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCCTOSC)
            Me.columnOC = New Global.System.Data.DataColumn("OC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOC)
            Me.columnLogo = New Global.System.Data.DataColumn("Logo", GetType(System.Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLogo)
            Me.columnIDentityMarks = New Global.System.Data.DataColumn("IDentityMarks", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDentityMarks)
            Me.columnIDentityMarks2 = New Global.System.Data.DataColumn("IDentityMarks2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDentityMarks2)
            Me.columnDOB = New Global.System.Data.DataColumn("DOB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDOB)
            Me.columnAdmissionDate = New Global.System.Data.DataColumn("AdmissionDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdmissionDate)
            Me.columnReleaveclass = New Global.System.Data.DataColumn("Releaveclass", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReleaveclass)
            Me.columnPromotion = New Global.System.Data.DataColumn("Promotion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPromotion)
            Me.columnScholorship = New Global.System.Data.DataColumn("Scholorship", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnScholorship)
            Me.columnMedicalInspection = New Global.System.Data.DataColumn("MedicalInspection", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMedicalInspection)
            Me.columnReleavedate = New Global.System.Data.DataColumn("Releavedate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReleavedate)
            Me.columnContact = New Global.System.Data.DataColumn("Contact", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContact)
            Me.columnTCApplyDate = New Global.System.Data.DataColumn("TCApplyDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTCApplyDate)
            Me.columnTCDate = New Global.System.Data.DataColumn("TCDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTCDate)
            Me.columnStudiedschool = New Global.System.Data.DataColumn("Studiedschool", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStudiedschool)
            Me.columnStudiedyear = New Global.System.Data.DataColumn("Studiedyear", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStudiedyear)
            Me.columnStudiedclass = New Global.System.Data.DataColumn("Studiedclass", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStudiedclass)
            Me.columnFirstlanguage = New Global.System.Data.DataColumn("Firstlanguage", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirstlanguage)
            Me.columnCertificateNo = New Global.System.Data.DataColumn("CertificateNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCertificateNo)
            Me.columnMedium = New Global.System.Data.DataColumn("Medium", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMedium)
            Me.columnCertificateDate = New Global.System.Data.DataColumn("CertificateDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCertificateDate)
            Me.columnRegisterno = New Global.System.Data.DataColumn("Registerno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegisterno)
            Me.columnTMRCodeNo = New Global.System.Data.DataColumn("TMRCodeNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTMRCodeNo)
            Me.columnVOCATIONALCOURSE = New Global.System.Data.DataColumn("VOCATIONALCOURSE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVOCATIONALCOURSE)
            Me.columnGENERALCOURSE = New Global.System.Data.DataColumn("GENERALCOURSE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGENERALCOURSE)
            Me.columnCOURSEOFFER = New Global.System.Data.DataColumn("COURSEOFFER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOURSEOFFER)
            Me.columnEmis = New Global.System.Data.DataColumn("Emis", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmis)
            Me.columnDNC = New Global.System.Data.DataColumn("DNC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDNC)
            Me.columnRevenueDistrict = New Global.System.Data.DataColumn("RevenueDistrict", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRevenueDistrict)
            Me.columnEducationDistrict = New Global.System.Data.DataColumn("EducationDistrict", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEducationDistrict)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnSNo}, true))
            Me.columnSNo.AutoIncrementSeed = -1
            Me.columnSNo.AutoIncrementStep = -1
            Me.columnSNo.AllowDBNull = false
            Me.columnSNo.ReadOnly = true
            Me.columnSNo.Unique = true
            Me.columnSNo.MaxLength = 20
            Me.columnAdmissionNo.MaxLength = 20
            Me.columnAddress.MaxLength = 250
            Me.columnFather.MaxLength = 50
            Me.columnName.MaxLength = 50
            Me.columnClass.ReadOnly = true
            Me.columnClass.MaxLength = 50
            Me.columnGENDER.MaxLength = 15
            Me.columnSection.ReadOnly = true
            Me.columnSection.MaxLength = 50
            Me.columnRollNo.MaxLength = 20
            Me.columnSchool.ReadOnly = true
            Me.columnSchool.MaxLength = 100
            Me.columnDistrict.ReadOnly = true
            Me.columnDistrict.MaxLength = 100
            Me.columnCaste.ReadOnly = true
            Me.columnCaste.MaxLength = 108
            Me.columnSC.ReadOnly = true
            Me.columnSC.MaxLength = 100
            Me.columnBC.ReadOnly = true
            Me.columnBC.MaxLength = 100
            Me.columnMBC.ReadOnly = true
            Me.columnMBC.MaxLength = 100
            Me.columnCCTOSC.ReadOnly = true
            Me.columnCCTOSC.MaxLength = 10
            Me.columnOC.ReadOnly = true
            Me.columnOC.MaxLength = 100
            Me.columnLogo.ReadOnly = true
            Me.columnIDentityMarks.MaxLength = 250
            Me.columnIDentityMarks2.MaxLength = 150
            Me.columnDOB.ReadOnly = true
            Me.columnDOB.MaxLength = 123
            Me.columnAdmissionDate.ReadOnly = true
            Me.columnAdmissionDate.MaxLength = 173
            Me.columnReleaveclass.ReadOnly = true
            Me.columnReleaveclass.MaxLength = 100
            Me.columnPromotion.ReadOnly = true
            Me.columnPromotion.MaxLength = 100
            Me.columnScholorship.ReadOnly = true
            Me.columnScholorship.MaxLength = 100
            Me.columnMedicalInspection.ReadOnly = true
            Me.columnMedicalInspection.MaxLength = 100
            Me.columnReleavedate.ReadOnly = true
            Me.columnReleavedate.MaxLength = 20
            Me.columnContact.ReadOnly = true
            Me.columnContact.MaxLength = 100
            Me.columnTCApplyDate.ReadOnly = true
            Me.columnTCApplyDate.MaxLength = 20
            Me.columnTCDate.ReadOnly = true
            Me.columnTCDate.MaxLength = 20
            Me.columnStudiedschool.ReadOnly = true
            Me.columnStudiedschool.MaxLength = 203
            Me.columnStudiedyear.ReadOnly = true
            Me.columnStudiedyear.MaxLength = 23
            Me.columnStudiedclass.ReadOnly = true
            Me.columnStudiedclass.MaxLength = 204
            Me.columnFirstlanguage.ReadOnly = true
            Me.columnFirstlanguage.MaxLength = 100
            Me.columnCertificateNo.MaxLength = 250
            Me.columnMedium.ReadOnly = true
            Me.columnMedium.MaxLength = 100
            Me.columnCertificateDate.MaxLength = 50
            Me.columnRegisterno.MaxLength = 50
            Me.columnTMRCodeNo.MaxLength = 250
            Me.columnVOCATIONALCOURSE.MaxLength = 250
            Me.columnGENERALCOURSE.MaxLength = 250
            Me.columnCOURSEOFFER.MaxLength = 250
            Me.columnDNC.MaxLength = 30
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTransferCertificateRow() As TransferCertificateRow
            Return CType(Me.NewRow,TransferCertificateRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TransferCertificateRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TransferCertificateRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent TransferCertificateRowChanged(Me, New TransferCertificateRowChangeEvent(CType(e.Row,TransferCertificateRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent TransferCertificateRowChanging(Me, New TransferCertificateRowChangeEvent(CType(e.Row,TransferCertificateRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent TransferCertificateRowDeleted(Me, New TransferCertificateRowChangeEvent(CType(e.Row,TransferCertificateRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent TransferCertificateRowDeleting(Me, New TransferCertificateRowChangeEvent(CType(e.Row,TransferCertificateRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTransferCertificateRow(ByVal row As TransferCertificateRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
