Partial Public Class Dataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CONDUCTCERTIFICATERow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AdmissionNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONDUCTCERTIFICATE.AdmissionNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AdmissionNo' in table 'CONDUCTCERTIFICATE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONDUCTCERTIFICATE.AdmissionNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _Class() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONDUCTCERTIFICATE.ClassColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Class' in table 'CONDUCTCERTIFICATE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONDUCTCERTIFICATE.ClassColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Gender() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONDUCTCERTIFICATE.GenderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Gender' in table 'CONDUCTCERTIFICATE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONDUCTCERTIFICATE.GenderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Section() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONDUCTCERTIFICATE.SectionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Section' in table 'CONDUCTCERTIFICATE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONDUCTCERTIFICATE.SectionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Schoolname() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONDUCTCERTIFICATE.SchoolnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Schoolname' in table 'CONDUCTCERTIFICATE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONDUCTCERTIFICATE.SchoolnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Address1() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONDUCTCERTIFICATE.Address1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Address1' in table 'CONDUCTCERTIFICATE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONDUCTCERTIFICATE.Address1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Address2() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONDUCTCERTIFICATE.Address2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Address2' in table 'CONDUCTCERTIFICATE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONDUCTCERTIFICATE.Address2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONDUCTCERTIFICATE.NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Name' in table 'CONDUCTCERTIFICATE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONDUCTCERTIFICATE.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RollNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONDUCTCERTIFICATE.RollNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RollNo' in table 'CONDUCTCERTIFICATE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONDUCTCERTIFICATE.RollNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AcademicYear() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONDUCTCERTIFICATE.AcademicYearColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcademicYear' in table 'CONDUCTCERTIFICATE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONDUCTCERTIFICATE.AcademicYearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Father() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONDUCTCERTIFICATE.FatherColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Father' in table 'CONDUCTCERTIFICATE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONDUCTCERTIFICATE.FatherColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mother() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONDUCTCERTIFICATE.MotherColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mother' in table 'CONDUCTCERTIFICATE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONDUCTCERTIFICATE.MotherColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Permanentaddress() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONDUCTCERTIFICATE.PermanentaddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Permanentaddress' in table 'CONDUCTCERTIFICATE' is DBNull" & _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableCONDUCTCERTIFICATE.PermanentaddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Presentaddress() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONDUCTCERTIFICATE.PresentaddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Presentaddress' in table 'CONDUCTCERTIFICATE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONDUCTCERTIFICATE.PresentaddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Descriptions() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONDUCTCERTIFICATE.DescriptionsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descriptions' in table 'CONDUCTCERTIFICATE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONDUCTCERTIFICATE.DescriptionsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Headmaster() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONDUCTCERTIFICATE.HeadmasterColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Headmaster' in table 'CONDUCTCERTIFICATE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONDUCTCERTIFICATE.HeadmasterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAdmissionNoNull() As Boolean
            Return Me.IsNull(Me.tableCONDUCTCERTIFICATE.AdmissionNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAdmissionNoNull()
            Me(Me.tableCONDUCTCERTIFICATE.AdmissionNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_ClassNull() As Boolean
            Return Me.IsNull(Me.tableCONDUCTCERTIFICATE.ClassColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_ClassNull()
            Me(Me.tableCONDUCTCERTIFICATE.ClassColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGenderNull() As Boolean
            Return Me.IsNull(Me.tableCONDUCTCERTIFICATE.GenderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGenderNull()
            Me(Me.tableCONDUCTCERTIFICATE.GenderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSectionNull() As Boolean
            Return Me.IsNull(Me.tableCONDUCTCERTIFICATE.SectionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSectionNull()
            Me(Me.tableCONDUCTCERTIFICATE.SectionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSchoolnameNull() As Boolean
            Return Me.IsNull(Me.tableCONDUCTCERTIFICATE.SchoolnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSchoolnameNull()
            Me(Me.tableCONDUCTCERTIFICATE.SchoolnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddress1Null() As Boolean
            Return Me.IsNull(Me.tableCONDUCTCERTIFICATE.Address1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddress1Null()
            Me(Me.tableCONDUCTCERTIFICATE.Address1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddress2Null() As Boolean
            Return Me.IsNull(Me.tableCONDUCTCERTIFICATE.Address2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddress2Null()
            Me(Me.tableCONDUCTCERTIFICATE.Address2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNameNull() As Boolean
            Return Me.IsNull(Me.tableCONDUCTCERTIFICATE.NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNameNull()
            Me(Me.tableCONDUCTCERTIFICATE.NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRollNoNull() As Boolean
            Return Me.IsNull(Me.tableCONDUCTCERTIFICATE.RollNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRollNoNull()
            Me(Me.tableCONDUCTCERTIFICATE.RollNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAcademicYearNull() As Boolean
            Return Me.IsNull(Me.tableCONDUCTCERTIFICATE.AcademicYearColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAcademicYearNull()
            Me(Me.tableCONDUCTCERTIFICATE.AcademicYearColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFatherNull() As Boolean
            Return Me.IsNull(Me.tableCONDUCTCERTIFICATE.FatherColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFatherNull()
            Me(Me.tableCONDUCTCERTIFICATE.FatherColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMotherNull() As Boolean
            Return Me.IsNull(Me.tableCONDUCTCERTIFICATE.MotherColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMotherNull()
            Me(Me.tableCONDUCTCERTIFICATE.MotherColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPermanentaddressNull() As Boolean
            Return Me.IsNull(Me.tableCONDUCTCERTIFICATE.PermanentaddressColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPermanentaddressNull()
            Me(Me.tableCONDUCTCERTIFICATE.PermanentaddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPresentaddressNull() As Boolean
            Return Me.IsNull(Me.tableCONDUCTCERTIFICATE.PresentaddressColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPresentaddressNull()
            Me(Me.tableCONDUCTCERTIFICATE.PresentaddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescriptionsNull() As Boolean
            Return Me.IsNull(Me.tableCONDUCTCERTIFICATE.DescriptionsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescriptionsNull()
            Me(Me.tableCONDUCTCERTIFICATE.DescriptionsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHeadmasterNull() As Boolean
            Return Me.IsNull(Me.tableCONDUCTCERTIFICATE.HeadmasterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHeadmasterNull()
            Me(Me.tableCONDUCTCERTIFICATE.HeadmasterColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class View_SummarybalanceRow
        Inherits Global.System.Data.DataRow
        
        Private tableView_Summarybalance As View_SummarybalanceDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableView_Summarybalance = CType(Me.Table,View_SummarybalanceDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                Return CType(Me(Me.tableView_Summarybalance.NameColumn),String)
            End Get
            Set
                Me(Me.tableView_Summarybalance.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Groupname() As String
            Get
                Return CType(Me(Me.tableView_Summarybalance.GroupnameColumn),String)
            End Get
            Set
                Me(Me.tableView_Summarybalance.GroupnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ledger() As String
            Get
                Try 
                    Return CType(Me(Me.tableView_Summarybalance.LedgerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ledger' in table 'View_Summarybalance' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_Summarybalance.LedgerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Schoolname() As String
            Get
                Try 
                    Return CType(Me(Me.tableView_Summarybalance.SchoolnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Schoolname' in table 'View_Summarybalance' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_Summarybalance.SchoolnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SchoolAddress1() As String
            Get
                Try 
                    Return CType(Me(Me.tableView_Summarybalance.SchoolAddress1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchoolAddress1' in table 'View_Summarybalance' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_Summarybalance.SchoolAddress1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SchoolAddress2() As String
            Get
                Try 
                    Return CType(Me(Me.tableView_Summarybalance.SchoolAddress2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchoolAddress2' in table 'View_Summarybalance' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_Summarybalance.SchoolAddress2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Openingbalance() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableView_Summarybalance.OpeningbalanceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Openingbalance' in table 'View_Summarybalance' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_Summarybalance.OpeningbalanceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Amount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableView_Summarybalance.AmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Amount' in table 'View_Summarybalance' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_Summarybalance.AmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Balance() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableView_Summarybalance.BalanceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Balance' in table 'View_Summarybalance' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_Summarybalance.BalanceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Category() As String
            Get
                Try 
                    Return CType(Me(Me.tableView_Summarybalance.CategoryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Category' in table 'View_Summarybalance' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_Summarybalance.CategoryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLedgerNull() As Boolean
            Return Me.IsNull(Me.tableView_Summarybalance.LedgerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLedgerNull()
            Me(Me.tableView_Summarybalance.LedgerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSchoolnameNull() As Boolean
            Return Me.IsNull(Me.tableView_Summarybalance.SchoolnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSchoolnameNull()
            Me(Me.tableView_Summarybalance.SchoolnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSchoolAddress1Null() As Boolean
            Return Me.IsNull(Me.tableView_Summarybalance.SchoolAddress1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSchoolAddress1Null()
            Me(Me.tableView_Summarybalance.SchoolAddress1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSchoolAddress2Null() As Boolean
            Return Me.IsNull(Me.tableView_Summarybalance.SchoolAddress2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSchoolAddress2Null()
            Me(Me.tableView_Summarybalance.SchoolAddress2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOpeningbalanceNull() As Boolean
            Return Me.IsNull(Me.tableView_Summarybalance.OpeningbalanceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOpeningbalanceNull()
            Me(Me.tableView_Summarybalance.OpeningbalanceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAmountNull() As Boolean
            Return Me.IsNull(Me.tableView_Summarybalance.AmountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAmountNull()
            Me(Me.tableView_Summarybalance.AmountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBalanceNull() As Boolean
            Return Me.IsNull(Me.tableView_Summarybalance.BalanceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBalanceNull()
            Me(Me.tableView_Summarybalance.BalanceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCategoryNull() As Boolean
            Return Me.IsNull(Me.tableView_Summarybalance.CategoryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCategoryNull()
            Me(Me.tableView_Summarybalance.CategoryColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class Section_DataRow
        Inherits Global.System.Data.DataRow
        
        Private tableSection_Data As Section_DataDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSection_Data = CType(Me.Table,Section_DataDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RollNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableSection_Data.RollNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RollNo' in table 'Section_Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSection_Data.RollNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableSection_Data.NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Name' in table 'Section_Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSection_Data.NameColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
