Partial Public Class Dataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class StudentattendanceRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_23Null()
            Me(Me.tableStudentattendance._23Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_24Null() As Boolean
            Return Me.IsNull(Me.tableStudentattendance._24Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_24Null()
            Me(Me.tableStudentattendance._24Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_25Null() As Boolean
            Return Me.IsNull(Me.tableStudentattendance._25Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_25Null()
            Me(Me.tableStudentattendance._25Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_26Null() As Boolean
            Return Me.IsNull(Me.tableStudentattendance._26Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_26Null()
            Me(Me.tableStudentattendance._26Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_27Null() As Boolean
            Return Me.IsNull(Me.tableStudentattendance._27Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_27Null()
            Me(Me.tableStudentattendance._27Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_28Null() As Boolean
            Return Me.IsNull(Me.tableStudentattendance._28Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_28Null()
            Me(Me.tableStudentattendance._28Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_29Null() As Boolean
            Return Me.IsNull(Me.tableStudentattendance._29Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_29Null()
            Me(Me.tableStudentattendance._29Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_30Null() As Boolean
            Return Me.IsNull(Me.tableStudentattendance._30Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_30Null()
            Me(Me.tableStudentattendance._30Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_31Null() As Boolean
            Return Me.IsNull(Me.tableStudentattendance._31Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_31Null()
            Me(Me.tableStudentattendance._31Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class VIEW_Student_MasterRow
        Inherits Global.System.Data.DataRow
        
        Private tableVIEW_Student_Master As VIEW_Student_MasterDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVIEW_Student_Master = CType(Me.Table,VIEW_Student_MasterDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Long
            Get
                Return CType(Me(Me.tableVIEW_Student_Master.IDColumn),Long)
            End Get
            Set
                Me(Me.tableVIEW_Student_Master.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SchoolName() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_Student_Master.SchoolNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchoolName' in table 'VIEW_Student_Master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_Student_Master.SchoolNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SchoolAddress1() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_Student_Master.SchoolAddress1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchoolAddress1' in table 'VIEW_Student_Master' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_Student_Master.SchoolAddress1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SchoolAddress2() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_Student_Master.SchoolAddress2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchoolAddress2' in table 'VIEW_Student_Master' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_Student_Master.SchoolAddress2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AdmissionNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_Student_Master.AdmissionNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AdmissionNo' in table 'VIEW_Student_Master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_Student_Master.AdmissionNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_Student_Master.NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Name' in table 'VIEW_Student_Master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_Student_Master.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AdmissionDate() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_Student_Master.AdmissionDateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AdmissionDate' in table 'VIEW_Student_Master' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_Student_Master.AdmissionDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RollNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_Student_Master.RollNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RollNo' in table 'VIEW_Student_Master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_Student_Master.RollNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Phone() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_Student_Master.PhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Phone' in table 'VIEW_Student_Master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_Student_Master.PhoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _Class() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_Student_Master.ClassColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Class' in table 'VIEW_Student_Master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_Student_Master.ClassColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Section() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_Student_Master.SectionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Section' in table 'VIEW_Student_Master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_Student_Master.SectionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Gender() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_Student_Master.GenderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Gender' in table 'VIEW_Student_Master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_Student_Master.GenderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Groupdata() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_Student_Master.GroupdataColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Groupdata' in table 'VIEW_Student_Master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_Student_Master.GroupdataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bus() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_Student_Master.BusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bus' in table 'VIEW_Student_Master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_Student_Master.BusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BusRoute() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_Student_Master.BusRouteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BusRoute' in table 'VIEW_Student_Master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_Student_Master.BusRouteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BusJoinDate() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_Student_Master.BusJoinDateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BusJoinDate' in table 'VIEW_Student_Master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_Student_Master.BusJoinDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Hostel() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_Student_Master.HostelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Hostel' in table 'VIEW_Student_Master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_Student_Master.HostelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HostelRoomNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_Student_Master.HostelRoomNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HostelRoomNo' in table 'VIEW_Student_Master' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_Student_Master.HostelRoomNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HostelJoindate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_Student_Master.HostelJoindateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HostelJoindate' in table 'VIEW_Student_Master' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_Student_Master.HostelJoindateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Father() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_Student_Master.FatherColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Father' in table 'VIEW_Student_Master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_Student_Master.FatherColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mother() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_Student_Master.MotherColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mother' in table 'VIEW_Student_Master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_Student_Master.MotherColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Parents() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_Student_Master.ParentsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Parents' in table 'VIEW_Student_Master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_Student_Master.ParentsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fatherdetails() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_Student_Master.FatherdetailsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fatherdetails' in table 'VIEW_Student_Master' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_Student_Master.FatherdetailsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Motherdetails() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_Student_Master.MotherdetailsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Motherdetails' in table 'VIEW_Student_Master' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_Student_Master.MotherdetailsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Course1() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_Student_Master.Course1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Course1' in table 'VIEW_Student_Master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_Student_Master.Course1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Course2() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_Student_Master.Course2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Course2' in table 'VIEW_Student_Master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_Student_Master.Course2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Course3() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_Student_Master.Course3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Course3' in table 'VIEW_Student_Master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_Student_Master.Course3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Coursedetails1() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_Student_Master.Coursedetails1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Coursedetails1' in table 'VIEW_Student_Master' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_Student_Master.Coursedetails1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Coursedetails2() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_Student_Master.Coursedetails2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Coursedetails2' in table 'VIEW_Student_Master' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_Student_Master.Coursedetails2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Coursedetails3() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_Student_Master.Coursedetails3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Coursedetails3' in table 'VIEW_Student_Master' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_Student_Master.Coursedetails3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Caste() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_Student_Master.CasteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Caste' in table 'VIEW_Student_Master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_Student_Master.CasteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Subcaste() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_Student_Master.SubcasteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Subcaste' in table 'VIEW_Student_Master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_Student_Master.SubcasteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Community() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_Student_Master.CommunityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Community' in table 'VIEW_Student_Master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_Student_Master.CommunityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Religion() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_Student_Master.ReligionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Religion' in table 'VIEW_Student_Master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_Student_Master.ReligionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dob() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_Student_Master.dobColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dob' in table 'VIEW_Student_Master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_Student_Master.dobColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MailID() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_Student_Master.MailIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MailID' in table 'VIEW_Student_Master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_Student_Master.MailIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Blood() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_Student_Master.BloodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Blood' in table 'VIEW_Student_Master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_Student_Master.BloodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IdentityMarks() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_Student_Master.IdentityMarksColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IdentityMarks' in table 'VIEW_Student_Master' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_Student_Master.IdentityMarksColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Presentaddress() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_Student_Master.PresentaddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Presentaddress' in table 'VIEW_Student_Master' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_Student_Master.PresentaddressColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
