Option Strict Off
Option Explicit On

Partial Public Class Dataset
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableView_Studentbalance = CType(MyBase.Tables("View_Studentbalance"),View_StudentbalanceDataTable)
        If (initTable = true) Then
            If (Not (Me.tableView_Studentbalance) Is Nothing) Then
                Me.tableView_Studentbalance.InitVars
            End If
        End If
        Me.tableView_Studentledgerinfo = CType(MyBase.Tables("View_Studentledgerinfo"),View_StudentledgerinfoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableView_Studentledgerinfo) Is Nothing) Then
                Me.tableView_Studentledgerinfo.InitVars
            End If
        End If
        Me.tableTransferCertificate = CType(MyBase.Tables("TransferCertificate"),TransferCertificateDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTransferCertificate) Is Nothing) Then
                Me.tableTransferCertificate.InitVars
            End If
        End If
        Me.tableAdmissionLedger = CType(MyBase.Tables("AdmissionLedger"),AdmissionLedgerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAdmissionLedger) Is Nothing) Then
                Me.tableAdmissionLedger.InitVars
            End If
        End If
        Me.tableShortattendance = CType(MyBase.Tables("Shortattendance"),ShortattendanceDataTable)
        If (initTable = true) Then
            If (Not (Me.tableShortattendance) Is Nothing) Then
                Me.tableShortattendance.InitVars
            End If
        End If
        Me.tableStudentattendance = CType(MyBase.Tables("Studentattendance"),StudentattendanceDataTable)
        If (initTable = true) Then
            If (Not (Me.tableStudentattendance) Is Nothing) Then
                Me.tableStudentattendance.InitVars
            End If
        End If
        Me.tableVIEW_Student_Master = CType(MyBase.Tables("VIEW_Student_Master"),VIEW_Student_MasterDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVIEW_Student_Master) Is Nothing) Then
                Me.tableVIEW_Student_Master.InitVars
            End If
        End If
        Me.tableConsolidatefeespending = CType(MyBase.Tables("Consolidatefeespending"),ConsolidatefeespendingDataTable)
        If (initTable = true) Then
            If (Not (Me.tableConsolidatefeespending) Is Nothing) Then
                Me.tableConsolidatefeespending.InitVars
            End If
        End If
        Me.tableBONOFIDE = CType(MyBase.Tables("BONOFIDE"),BONOFIDEDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBONOFIDE) Is Nothing) Then
                Me.tableBONOFIDE.InitVars
            End If
        End If
        Me.tableMaster_DaIlyactivities = CType(MyBase.Tables("Master_DaIlyactivities"),Master_DaIlyactivitiesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMaster_DaIlyactivities) Is Nothing) Then
                Me.tableMaster_DaIlyactivities.InitVars
            End If
        End If
        Me.tableMaster_Studentactivities = CType(MyBase.Tables("Master_Studentactivities"),Master_StudentactivitiesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMaster_Studentactivities) Is Nothing) Then
                Me.tableMaster_Studentactivities.InitVars
            End If
        End If
        Me.tableView_Studentmarklist = CType(MyBase.Tables("View_Studentmarklist"),View_StudentmarklistDataTable)
        If (initTable = true) Then
            If (Not (Me.tableView_Studentmarklist) Is Nothing) Then
                Me.tableView_Studentmarklist.InitVars
            End If
        End If
        Me.tableStaffattendance = CType(MyBase.Tables("Staffattendance"),StaffattendanceDataTable)
        If (initTable = true) Then
            If (Not (Me.tableStaffattendance) Is Nothing) Then
                Me.tableStaffattendance.InitVars
            End If
        End If
        Me.tableStaffpayroll = CType(MyBase.Tables("Staffpayroll"),StaffpayrollDataTable)
        If (initTable = true) Then
            If (Not (Me.tableStaffpayroll) Is Nothing) Then
                Me.tableStaffpayroll.InitVars
            End If
        End If
        Me.tableAttendanceCertificate = CType(MyBase.Tables("AttendanceCertificate"),AttendanceCertificateDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAttendanceCertificate) Is Nothing) Then
                Me.tableAttendanceCertificate.InitVars
            End If
        End If
        Me.tableCONDUCTCERTIFICATE = CType(MyBase.Tables("CONDUCTCERTIFICATE"),CONDUCTCERTIFICATEDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCONDUCTCERTIFICATE) Is Nothing) Then
                Me.tableCONDUCTCERTIFICATE.InitVars
            End If
        End If
        Me.tableView_Summarybalance = CType(MyBase.Tables("View_Summarybalance"),View_SummarybalanceDataTable)
        If (initTable = true) Then
            If (Not (Me.tableView_Summarybalance) Is Nothing) Then
                Me.tableView_Summarybalance.InitVars
            End If
        End If
        Me.tableSection_Data = CType(MyBase.Tables("Section_Data"),Section_DataDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSection_Data) Is Nothing) Then
                Me.tableSection_Data.InitVars
            End If
        End If
        Me.tableStrength_Data = CType(MyBase.Tables("Strength_Data"),Strength_DataDataTable)
        If (initTable = true) Then
            If (Not (Me.tableStrength_Data) Is Nothing) Then
                Me.tableStrength_Data.InitVars
            End If
        End If
        Me.tableDataTable1 = CType(MyBase.Tables("DataTable1"),DataTable1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDataTable1) Is Nothing) Then
                Me.tableDataTable1.InitVars
            End If
        End If
        Me.tableFeestypeBalance = CType(MyBase.Tables("FeestypeBalance"),FeestypeBalanceDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFeestypeBalance) Is Nothing) Then
                Me.tableFeestypeBalance.InitVars
            End If
        End If
        Me.tableAdmissionStudent = CType(MyBase.Tables("AdmissionStudent"),AdmissionStudentDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAdmissionStudent) Is Nothing) Then
                Me.tableAdmissionStudent.InitVars
            End If
        End If
        Me.tableFeesbalance = CType(MyBase.Tables("Feesbalance"),FeesbalanceDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFeesbalance) Is Nothing) Then
                Me.tableFeesbalance.InitVars
            End If
        End If
        Me.tableClassattendance = CType(MyBase.Tables("Classattendance"),ClassattendanceDataTable)
        If (initTable = true) Then
            If (Not (Me.tableClassattendance) Is Nothing) Then
                Me.tableClassattendance.InitVars
            End If
        End If
        Me.tableExammark = CType(MyBase.Tables("Exammark"),ExammarkDataTable)
        If (initTable = true) Then
            If (Not (Me.tableExammark) Is Nothing) Then
                Me.tableExammark.InitVars
            End If
        End If
        Me.tableDataTable2 = CType(MyBase.Tables("DataTable2"),DataTable2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDataTable2) Is Nothing) Then
                Me.tableDataTable2.InitVars
            End If
        End If
        Me.tableFeessummary = CType(MyBase.Tables("Feessummary"),FeessummaryDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFeessummary) Is Nothing) Then
                Me.tableFeessummary.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "Dataset"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/Dataset.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableView_Studentbalance = New View_StudentbalanceDataTable()
        MyBase.Tables.Add(Me.tableView_Studentbalance)
        Me.tableView_Studentledgerinfo = New View_StudentledgerinfoDataTable()
        MyBase.Tables.Add(Me.tableView_Studentledgerinfo)
        Me.tableTransferCertificate = New TransferCertificateDataTable()
        MyBase.Tables.Add(Me.tableTransferCertificate)
        Me.tableAdmissionLedger = New AdmissionLedgerDataTable()
        MyBase.Tables.Add(Me.tableAdmissionLedger)
        Me.tableShortattendance = New ShortattendanceDataTable()
        MyBase.Tables.Add(Me.tableShortattendance)
        Me.tableStudentattendance = New StudentattendanceDataTable()
        MyBase.Tables.Add(Me.tableStudentattendance)
        Me.tableVIEW_Student_Master = New VIEW_Student_MasterDataTable()
        MyBase.Tables.Add(Me.tableVIEW_Student_Master)
        Me.tableConsolidatefeespending = New ConsolidatefeespendingDataTable()
        MyBase.Tables.Add(Me.tableConsolidatefeespending)
        Me.tableBONOFIDE = New BONOFIDEDataTable()
        MyBase.Tables.Add(Me.tableBONOFIDE)
        Me.tableMaster_DaIlyactivities = New Master_DaIlyactivitiesDataTable()
        MyBase.Tables.Add(Me.tableMaster_DaIlyactivities)
        Me.tableMaster_Studentactivities = New Master_StudentactivitiesDataTable()
        MyBase.Tables.Add(Me.tableMaster_Studentactivities)
        Me.tableView_Studentmarklist = New View_StudentmarklistDataTable()
        MyBase.Tables.Add(Me.tableView_Studentmarklist)
        Me.tableStaffattendance = New StaffattendanceDataTable()
        MyBase.Tables.Add(Me.tableStaffattendance)
        Me.tableStaffpayroll = New StaffpayrollDataTable()
        MyBase.Tables.Add(Me.tableStaffpayroll)
        Me.tableAttendanceCertificate = New AttendanceCertificateDataTable()
        MyBase.Tables.Add(Me.tableAttendanceCertificate)
        Me.tableCONDUCTCERTIFICATE = New CONDUCTCERTIFICATEDataTable()
        MyBase.Tables.Add(Me.tableCONDUCTCERTIFICATE)
        Me.tableView_Summarybalance = New View_SummarybalanceDataTable()
        MyBase.Tables.Add(Me.tableView_Summarybalance)
        Me.tableSection_Data = New Section_DataDataTable()
        MyBase.Tables.Add(Me.tableSection_Data)
        Me.tableStrength_Data = New Strength_DataDataTable()
        MyBase.Tables.Add(Me.tableStrength_Data)
        Me.tableDataTable1 = New DataTable1DataTable()
        MyBase.Tables.Add(Me.tableDataTable1)
        Me.tableFeestypeBalance = New FeestypeBalanceDataTable()
        MyBase.Tables.Add(Me.tableFeestypeBalance)
        Me.tableAdmissionStudent = New AdmissionStudentDataTable()
        MyBase.Tables.Add(Me.tableAdmissionStudent)
        Me.tableFeesbalance = New FeesbalanceDataTable()
        MyBase.Tables.Add(Me.tableFeesbalance)
        Me.tableClassattendance = New ClassattendanceDataTable()
        MyBase.Tables.Add(Me.tableClassattendance)
        Me.tableExammark = New ExammarkDataTable()
        MyBase.Tables.Add(Me.tableExammark)
        Me.tableDataTable2 = New DataTable2DataTable()
        MyBase.Tables.Add(Me.tableDataTable2)
        Me.tableFeessummary = New FeessummaryDataTable()
        MyBase.Tables.Add(Me.tableFeessummary)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeView_Studentbalance() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeView_Studentledgerinfo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTransferCertificate() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeAdmissionLedger() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeShortattendance() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeStudentattendance() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeVIEW_Student_Master() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeConsolidatefeespending() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeBONOFIDE() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMaster_DaIlyactivities() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMaster_Studentactivities() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeView_Studentmarklist() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeStaffattendance() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeStaffpayroll() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeAttendanceCertificate() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCONDUCTCERTIFICATE() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeView_Summarybalance() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSection_Data() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeStrength_Data() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDataTable1() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeFeestypeBalance() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeAdmissionStudent() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeFeesbalance() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeClassattendance() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeExammark() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDataTable2() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeFeessummary() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As Dataset = New Dataset()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        xs.Add(dsSchema)
        Return type
    End Function
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class View_StudentbalanceDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnFeesID As Global.System.Data.DataColumn
        
        Private columnAdmNo As Global.System.Data.DataColumn
        
        Private columnDescription As Global.System.Data.DataColumn
        
        Private columnOpeningbalance As Global.System.Data.DataColumn
        
        Private columnAmount As Global.System.Data.DataColumn
        
        Private columnDiscount As Global.System.Data.DataColumn
        
        Private columnPenaltyamount As Global.System.Data.DataColumn
        
        Private columnPaid As Global.System.Data.DataColumn
        
        Private columnBalance As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "View_Studentbalance"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FeesIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFeesID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AdmNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAdmNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OpeningbalanceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpeningbalance
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DiscountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiscount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PenaltyamountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPenaltyamount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PaidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BalanceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBalance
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As View_StudentbalanceRow
            Get
                Return CType(Me.Rows(index),View_StudentbalanceRow)
            End Get
        End Property
        
        Public Event View_StudentbalanceRowChanging As View_StudentbalanceRowChangeEventHandler
        
        Public Event View_StudentbalanceRowChanged As View_StudentbalanceRowChangeEventHandler
        
        Public Event View_StudentbalanceRowDeleting As View_StudentbalanceRowChangeEventHandler
        
        Public Event View_StudentbalanceRowDeleted As View_StudentbalanceRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddView_StudentbalanceRow(ByVal row As View_StudentbalanceRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddView_StudentbalanceRow( _
                    ByVal AdmNo As String,  _
                    ByVal Description As String,  _
                    ByVal Openingbalance As Decimal,  _
                    ByVal Amount As Decimal,  _
                    ByVal Discount As Decimal,  _
                    ByVal Penaltyamount As Decimal,  _
                    ByVal Paid As Decimal,  _
                    ByVal Balance As Decimal) As View_StudentbalanceRow
            Dim rowView_StudentbalanceRow As View_StudentbalanceRow = CType(Me.NewRow,View_StudentbalanceRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, AdmNo, Description, Openingbalance, Amount, Discount, Penaltyamount, Paid, Balance}
            rowView_StudentbalanceRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowView_StudentbalanceRow)
            Return rowView_StudentbalanceRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByFeesID(ByVal FeesID As Long) As View_StudentbalanceRow
            Return CType(Me.Rows.Find(New Object() {FeesID}),View_StudentbalanceRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As View_StudentbalanceDataTable = CType(MyBase.Clone,View_StudentbalanceDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New View_StudentbalanceDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnFeesID = MyBase.Columns("FeesID")
            Me.columnAdmNo = MyBase.Columns("AdmNo")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnOpeningbalance = MyBase.Columns("Openingbalance")
            Me.columnAmount = MyBase.Columns("Amount")
            Me.columnDiscount = MyBase.Columns("Discount")
            Me.columnPenaltyamount = MyBase.Columns("Penaltyamount")
            Me.columnPaid = MyBase.Columns("Paid")
            Me.columnBalance = MyBase.Columns("Balance")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnFeesID = New Global.System.Data.DataColumn("FeesID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFeesID)
            Me.columnAdmNo = New Global.System.Data.DataColumn("AdmNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdmNo)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnOpeningbalance = New Global.System.Data.DataColumn("Openingbalance", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpeningbalance)
            Me.columnAmount = New Global.System.Data.DataColumn("Amount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmount)
            Me.columnDiscount = New Global.System.Data.DataColumn("Discount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiscount)
            Me.columnPenaltyamount = New Global.System.Data.DataColumn("Penaltyamount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPenaltyamount)
            Me.columnPaid = New Global.System.Data.DataColumn("Paid", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid)
            Me.columnBalance = New Global.System.Data.DataColumn("Balance", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBalance)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnFeesID}, true))
            Me.columnFeesID.AutoIncrement = true
            Me.columnFeesID.AutoIncrementSeed = -1
            Me.columnFeesID.AutoIncrementStep = -1
            Me.columnFeesID.AllowDBNull = false
            Me.columnFeesID.ReadOnly = true
            Me.columnFeesID.Unique = true
            Me.columnAdmNo.ReadOnly = true
            Me.columnAdmNo.MaxLength = 20
            Me.columnDescription.MaxLength = 250
            Me.columnBalance.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewView_StudentbalanceRow() As View_StudentbalanceRow
            Return CType(Me.NewRow,View_StudentbalanceRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New View_StudentbalanceRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(View_StudentbalanceRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent View_StudentbalanceRowChanged(Me, New View_StudentbalanceRowChangeEvent(CType(e.Row,View_StudentbalanceRow), e.Action))
        End Sub
        
    End Class
    
End Class
