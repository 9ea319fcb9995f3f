'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("Dataset"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class Dataset
    Inherits Global.System.Data.DataSet
    
    Private tableView_Studentbalance As View_StudentbalanceDataTable
    
    Private tableView_Studentledgerinfo As View_StudentledgerinfoDataTable
    
    Private tableTransferCertificate As TransferCertificateDataTable
    
    Private tableAdmissionLedger As AdmissionLedgerDataTable
    
    Private tableShortattendance As ShortattendanceDataTable
    
    Private tableStudentattendance As StudentattendanceDataTable
    
    Private tableVIEW_Student_Master As VIEW_Student_MasterDataTable
    
    Private tableConsolidatefeespending As ConsolidatefeespendingDataTable
    
    Private tableBONOFIDE As BONOFIDEDataTable
    
    Private tableMaster_DaIlyactivities As Master_DaIlyactivitiesDataTable
    
    Private tableMaster_Studentactivities As Master_StudentactivitiesDataTable
    
    Private tableView_Studentmarklist As View_StudentmarklistDataTable
    
    Private tableStaffattendance As StaffattendanceDataTable
    
    Private tableStaffpayroll As StaffpayrollDataTable
    
    Private tableAttendanceCertificate As AttendanceCertificateDataTable
    
    Private tableCONDUCTCERTIFICATE As CONDUCTCERTIFICATEDataTable
    
    Private tableView_Summarybalance As View_SummarybalanceDataTable
    
    Private tableSection_Data As Section_DataDataTable
    
    Private tableStrength_Data As Strength_DataDataTable
    
    Private tableDataTable1 As DataTable1DataTable
    
    Private tableFeestypeBalance As FeestypeBalanceDataTable
    
    Private tableAdmissionStudent As AdmissionStudentDataTable
    
    Private tableFeesbalance As FeesbalanceDataTable
    
    Private tableClassattendance As ClassattendanceDataTable
    
    Private tableExammark As ExammarkDataTable
    
    Private tableDataTable2 As DataTable2DataTable
    
    Private tableFeessummary As FeessummaryDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("View_Studentbalance")) Is Nothing) Then
                MyBase.Tables.Add(New View_StudentbalanceDataTable(ds.Tables("View_Studentbalance")))
            End If
            If (Not (ds.Tables("View_Studentledgerinfo")) Is Nothing) Then
                MyBase.Tables.Add(New View_StudentledgerinfoDataTable(ds.Tables("View_Studentledgerinfo")))
            End If
            If (Not (ds.Tables("TransferCertificate")) Is Nothing) Then
                MyBase.Tables.Add(New TransferCertificateDataTable(ds.Tables("TransferCertificate")))
            End If
            If (Not (ds.Tables("AdmissionLedger")) Is Nothing) Then
                MyBase.Tables.Add(New AdmissionLedgerDataTable(ds.Tables("AdmissionLedger")))
            End If
            If (Not (ds.Tables("Shortattendance")) Is Nothing) Then
                MyBase.Tables.Add(New ShortattendanceDataTable(ds.Tables("Shortattendance")))
            End If
            If (Not (ds.Tables("Studentattendance")) Is Nothing) Then
                MyBase.Tables.Add(New StudentattendanceDataTable(ds.Tables("Studentattendance")))
            End If
            If (Not (ds.Tables("VIEW_Student_Master")) Is Nothing) Then
                MyBase.Tables.Add(New VIEW_Student_MasterDataTable(ds.Tables("VIEW_Student_Master")))
            End If
            If (Not (ds.Tables("Consolidatefeespending")) Is Nothing) Then
                MyBase.Tables.Add(New ConsolidatefeespendingDataTable(ds.Tables("Consolidatefeespending")))
            End If
            If (Not (ds.Tables("BONOFIDE")) Is Nothing) Then
                MyBase.Tables.Add(New BONOFIDEDataTable(ds.Tables("BONOFIDE")))
            End If
            If (Not (ds.Tables("Master_DaIlyactivities")) Is Nothing) Then
                MyBase.Tables.Add(New Master_DaIlyactivitiesDataTable(ds.Tables("Master_DaIlyactivities")))
            End If
            If (Not (ds.Tables("Master_Studentactivities")) Is Nothing) Then
                MyBase.Tables.Add(New Master_StudentactivitiesDataTable(ds.Tables("Master_Studentactivities")))
            End If
            If (Not (ds.Tables("View_Studentmarklist")) Is Nothing) Then
                MyBase.Tables.Add(New View_StudentmarklistDataTable(ds.Tables("View_Studentmarklist")))
            End If
            If (Not (ds.Tables("Staffattendance")) Is Nothing) Then
                MyBase.Tables.Add(New StaffattendanceDataTable(ds.Tables("Staffattendance")))
            End If
            If (Not (ds.Tables("Staffpayroll")) Is Nothing) Then
                MyBase.Tables.Add(New StaffpayrollDataTable(ds.Tables("Staffpayroll")))
            End If
            If (Not (ds.Tables("AttendanceCertificate")) Is Nothing) Then
                MyBase.Tables.Add(New AttendanceCertificateDataTable(ds.Tables("AttendanceCertificate")))
            End If
            If (Not (ds.Tables("CONDUCTCERTIFICATE")) Is Nothing) Then
                MyBase.Tables.Add(New CONDUCTCERTIFICATEDataTable(ds.Tables("CONDUCTCERTIFICATE")))
            End If
            If (Not (ds.Tables("View_Summarybalance")) Is Nothing) Then
                MyBase.Tables.Add(New View_SummarybalanceDataTable(ds.Tables("View_Summarybalance")))
            End If
            If (Not (ds.Tables("Section_Data")) Is Nothing) Then
                MyBase.Tables.Add(New Section_DataDataTable(ds.Tables("Section_Data")))
            End If
            If (Not (ds.Tables("Strength_Data")) Is Nothing) Then
                MyBase.Tables.Add(New Strength_DataDataTable(ds.Tables("Strength_Data")))
            End If
            If (Not (ds.Tables("DataTable1")) Is Nothing) Then
                MyBase.Tables.Add(New DataTable1DataTable(ds.Tables("DataTable1")))
            End If
            If (Not (ds.Tables("FeestypeBalance")) Is Nothing) Then
                MyBase.Tables.Add(New FeestypeBalanceDataTable(ds.Tables("FeestypeBalance")))
            End If
            If (Not (ds.Tables("AdmissionStudent")) Is Nothing) Then
                MyBase.Tables.Add(New AdmissionStudentDataTable(ds.Tables("AdmissionStudent")))
            End If
            If (Not (ds.Tables("Feesbalance")) Is Nothing) Then
                MyBase.Tables.Add(New FeesbalanceDataTable(ds.Tables("Feesbalance")))
            End If
            If (Not (ds.Tables("Classattendance")) Is Nothing) Then
                MyBase.Tables.Add(New ClassattendanceDataTable(ds.Tables("Classattendance")))
            End If
            If (Not (ds.Tables("Exammark")) Is Nothing) Then
                MyBase.Tables.Add(New ExammarkDataTable(ds.Tables("Exammark")))
            End If
            If (Not (ds.Tables("DataTable2")) Is Nothing) Then
                MyBase.Tables.Add(New DataTable2DataTable(ds.Tables("DataTable2")))
            End If
            If (Not (ds.Tables("Feessummary")) Is Nothing) Then
                MyBase.Tables.Add(New FeessummaryDataTable(ds.Tables("Feessummary")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property View_Studentbalance() As View_StudentbalanceDataTable
        Get
            Return Me.tableView_Studentbalance
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property View_Studentledgerinfo() As View_StudentledgerinfoDataTable
        Get
            Return Me.tableView_Studentledgerinfo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TransferCertificate() As TransferCertificateDataTable
        Get
            Return Me.tableTransferCertificate
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AdmissionLedger() As AdmissionLedgerDataTable
        Get
            Return Me.tableAdmissionLedger
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Shortattendance() As ShortattendanceDataTable
        Get
            Return Me.tableShortattendance
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Studentattendance() As StudentattendanceDataTable
        Get
            Return Me.tableStudentattendance
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property VIEW_Student_Master() As VIEW_Student_MasterDataTable
        Get
            Return Me.tableVIEW_Student_Master
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Consolidatefeespending() As ConsolidatefeespendingDataTable
        Get
            Return Me.tableConsolidatefeespending
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property BONOFIDE() As BONOFIDEDataTable
        Get
            Return Me.tableBONOFIDE
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Master_DaIlyactivities() As Master_DaIlyactivitiesDataTable
        Get
            Return Me.tableMaster_DaIlyactivities
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Master_Studentactivities() As Master_StudentactivitiesDataTable
        Get
            Return Me.tableMaster_Studentactivities
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property View_Studentmarklist() As View_StudentmarklistDataTable
        Get
            Return Me.tableView_Studentmarklist
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Staffattendance() As StaffattendanceDataTable
        Get
            Return Me.tableStaffattendance
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Staffpayroll() As StaffpayrollDataTable
        Get
            Return Me.tableStaffpayroll
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AttendanceCertificate() As AttendanceCertificateDataTable
        Get
            Return Me.tableAttendanceCertificate
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CONDUCTCERTIFICATE() As CONDUCTCERTIFICATEDataTable
        Get
            Return Me.tableCONDUCTCERTIFICATE
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property View_Summarybalance() As View_SummarybalanceDataTable
        Get
            Return Me.tableView_Summarybalance
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Section_Data() As Section_DataDataTable
        Get
            Return Me.tableSection_Data
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Strength_Data() As Strength_DataDataTable
        Get
            Return Me.tableStrength_Data
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DataTable1() As DataTable1DataTable
        Get
            Return Me.tableDataTable1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FeestypeBalance() As FeestypeBalanceDataTable
        Get
            Return Me.tableFeestypeBalance
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AdmissionStudent() As AdmissionStudentDataTable
        Get
            Return Me.tableAdmissionStudent
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Feesbalance() As FeesbalanceDataTable
        Get
            Return Me.tableFeesbalance
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Classattendance() As ClassattendanceDataTable
        Get
            Return Me.tableClassattendance
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Exammark() As ExammarkDataTable
        Get
            Return Me.tableExammark
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DataTable2() As DataTable2DataTable
        Get
            Return Me.tableDataTable2
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Feessummary() As FeessummaryDataTable
        Get
            Return Me.tableFeessummary
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As Dataset = CType(MyBase.Clone,Dataset)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("View_Studentbalance")) Is Nothing) Then
                MyBase.Tables.Add(New View_StudentbalanceDataTable(ds.Tables("View_Studentbalance")))
            End If
            If (Not (ds.Tables("View_Studentledgerinfo")) Is Nothing) Then
                MyBase.Tables.Add(New View_StudentledgerinfoDataTable(ds.Tables("View_Studentledgerinfo")))
            End If
            If (Not (ds.Tables("TransferCertificate")) Is Nothing) Then
                MyBase.Tables.Add(New TransferCertificateDataTable(ds.Tables("TransferCertificate")))
            End If
            If (Not (ds.Tables("AdmissionLedger")) Is Nothing) Then
                MyBase.Tables.Add(New AdmissionLedgerDataTable(ds.Tables("AdmissionLedger")))
            End If
            If (Not (ds.Tables("Shortattendance")) Is Nothing) Then
                MyBase.Tables.Add(New ShortattendanceDataTable(ds.Tables("Shortattendance")))
            End If
            If (Not (ds.Tables("Studentattendance")) Is Nothing) Then
                MyBase.Tables.Add(New StudentattendanceDataTable(ds.Tables("Studentattendance")))
            End If
            If (Not (ds.Tables("VIEW_Student_Master")) Is Nothing) Then
                MyBase.Tables.Add(New VIEW_Student_MasterDataTable(ds.Tables("VIEW_Student_Master")))
            End If
            If (Not (ds.Tables("Consolidatefeespending")) Is Nothing) Then
                MyBase.Tables.Add(New ConsolidatefeespendingDataTable(ds.Tables("Consolidatefeespending")))
            End If
            If (Not (ds.Tables("BONOFIDE")) Is Nothing) Then
                MyBase.Tables.Add(New BONOFIDEDataTable(ds.Tables("BONOFIDE")))
            End If
            If (Not (ds.Tables("Master_DaIlyactivities")) Is Nothing) Then
                MyBase.Tables.Add(New Master_DaIlyactivitiesDataTable(ds.Tables("Master_DaIlyactivities")))
            End If
            If (Not (ds.Tables("Master_Studentactivities")) Is Nothing) Then
                MyBase.Tables.Add(New Master_StudentactivitiesDataTable(ds.Tables("Master_Studentactivities")))
            End If
            If (Not (ds.Tables("View_Studentmarklist")) Is Nothing) Then
                MyBase.Tables.Add(New View_StudentmarklistDataTable(ds.Tables("View_Studentmarklist")))
            End If
            If (Not (ds.Tables("Staffattendance")) Is Nothing) Then
                MyBase.Tables.Add(New StaffattendanceDataTable(ds.Tables("Staffattendance")))
            End If
            If (Not (ds.Tables("Staffpayroll")) Is Nothing) Then
                MyBase.Tables.Add(New StaffpayrollDataTable(ds.Tables("Staffpayroll")))
            End If
            If (Not (ds.Tables("AttendanceCertificate")) Is Nothing) Then
                MyBase.Tables.Add(New AttendanceCertificateDataTable(ds.Tables("AttendanceCertificate")))
            End If
            If (Not (ds.Tables("CONDUCTCERTIFICATE")) Is Nothing) Then
                MyBase.Tables.Add(New CONDUCTCERTIFICATEDataTable(ds.Tables("CONDUCTCERTIFICATE")))
            End If
            If (Not (ds.Tables("View_Summarybalance")) Is Nothing) Then
                MyBase.Tables.Add(New View_SummarybalanceDataTable(ds.Tables("View_Summarybalance")))
            End If
            If (Not (ds.Tables("Section_Data")) Is Nothing) Then
                MyBase.Tables.Add(New Section_DataDataTable(ds.Tables("Section_Data")))
            End If
            If (Not (ds.Tables("Strength_Data")) Is Nothing) Then
                MyBase.Tables.Add(New Strength_DataDataTable(ds.Tables("Strength_Data")))
            End If
            If (Not (ds.Tables("DataTable1")) Is Nothing) Then
                MyBase.Tables.Add(New DataTable1DataTable(ds.Tables("DataTable1")))
            End If
            If (Not (ds.Tables("FeestypeBalance")) Is Nothing) Then
                MyBase.Tables.Add(New FeestypeBalanceDataTable(ds.Tables("FeestypeBalance")))
            End If
            If (Not (ds.Tables("AdmissionStudent")) Is Nothing) Then
                MyBase.Tables.Add(New AdmissionStudentDataTable(ds.Tables("AdmissionStudent")))
            End If
            If (Not (ds.Tables("Feesbalance")) Is Nothing) Then
                MyBase.Tables.Add(New FeesbalanceDataTable(ds.Tables("Feesbalance")))
            End If
            If (Not (ds.Tables("Classattendance")) Is Nothing) Then
                MyBase.Tables.Add(New ClassattendanceDataTable(ds.Tables("Classattendance")))
            End If
            If (Not (ds.Tables("Exammark")) Is Nothing) Then
                MyBase.Tables.Add(New ExammarkDataTable(ds.Tables("Exammark")))
            End If
            If (Not (ds.Tables("DataTable2")) Is Nothing) Then
                MyBase.Tables.Add(New DataTable2DataTable(ds.Tables("DataTable2")))
            End If
            If (Not (ds.Tables("Feessummary")) Is Nothing) Then
                MyBase.Tables.Add(New FeessummaryDataTable(ds.Tables("Feessummary")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
End Class
