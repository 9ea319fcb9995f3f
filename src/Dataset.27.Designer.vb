Option Strict Off
Option Explicit On

Partial Public Class Dataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Master_DaIlyactivitiesRow
        Inherits Global.System.Data.DataRow
        
        Private tableMaster_DaIlyactivities As Master_DaIlyactivitiesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddress2Null()
            Me(Me.tableMaster_DaIlyactivities.Address2Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Master_StudentactivitiesRow
        Inherits Global.System.Data.DataRow
        
        Private tableMaster_Studentactivities As Master_StudentactivitiesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMaster_Studentactivities = CType(Me.Table,Master_StudentactivitiesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Long
            Get
                Return CType(Me(Me.tableMaster_Studentactivities.IDColumn),Long)
            End Get
            Set
                Me(Me.tableMaster_Studentactivities.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Student() As Long
            Get
                Try 
                    Return CType(Me(Me.tableMaster_Studentactivities.StudentColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Student' in table 'Master_Studentactivities' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaster_Studentactivities.StudentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _Date() As Date
            Get
                Try 
                    Return CType(Me(Me.tableMaster_Studentactivities.DateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date' in table 'Master_Studentactivities' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaster_Studentactivities.DateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Time() As Date
            Get
                Try 
                    Return CType(Me(Me.tableMaster_Studentactivities.TimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Time' in table 'Master_Studentactivities' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaster_Studentactivities.TimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Head() As String
            Get
                Try 
                    Return CType(Me(Me.tableMaster_Studentactivities.HeadColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Head' in table 'Master_Studentactivities' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaster_Studentactivities.HeadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Message() As String
            Get
                Try 
                    Return CType(Me(Me.tableMaster_Studentactivities.MessageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Message' in table 'Master_Studentactivities' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaster_Studentactivities.MessageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Remarks() As String
            Get
                Try 
                    Return CType(Me(Me.tableMaster_Studentactivities.RemarksColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Remarks' in table 'Master_Studentactivities' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaster_Studentactivities.RemarksColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Schoolname() As String
            Get
                Try 
                    Return CType(Me(Me.tableMaster_Studentactivities.SchoolnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Schoolname' in table 'Master_Studentactivities' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaster_Studentactivities.SchoolnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Address1() As String
            Get
                Try 
                    Return CType(Me(Me.tableMaster_Studentactivities.Address1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Address1' in table 'Master_Studentactivities' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableMaster_Studentactivities.Address1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Address2() As String
            Get
                Try 
                    Return CType(Me(Me.tableMaster_Studentactivities.Address2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Address2' in table 'Master_Studentactivities' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableMaster_Studentactivities.Address2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Studentname() As String
            Get
                Try 
                    Return CType(Me(Me.tableMaster_Studentactivities.StudentnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Studentname' in table 'Master_Studentactivities' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaster_Studentactivities.StudentnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStudentNull() As Boolean
            Return Me.IsNull(Me.tableMaster_Studentactivities.StudentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStudentNull()
            Me(Me.tableMaster_Studentactivities.StudentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_DateNull() As Boolean
            Return Me.IsNull(Me.tableMaster_Studentactivities.DateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_DateNull()
            Me(Me.tableMaster_Studentactivities.DateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTimeNull() As Boolean
            Return Me.IsNull(Me.tableMaster_Studentactivities.TimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTimeNull()
            Me(Me.tableMaster_Studentactivities.TimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHeadNull() As Boolean
            Return Me.IsNull(Me.tableMaster_Studentactivities.HeadColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHeadNull()
            Me(Me.tableMaster_Studentactivities.HeadColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMessageNull() As Boolean
            Return Me.IsNull(Me.tableMaster_Studentactivities.MessageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMessageNull()
            Me(Me.tableMaster_Studentactivities.MessageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRemarksNull() As Boolean
            Return Me.IsNull(Me.tableMaster_Studentactivities.RemarksColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRemarksNull()
            Me(Me.tableMaster_Studentactivities.RemarksColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSchoolnameNull() As Boolean
            Return Me.IsNull(Me.tableMaster_Studentactivities.SchoolnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSchoolnameNull()
            Me(Me.tableMaster_Studentactivities.SchoolnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddress1Null() As Boolean
            Return Me.IsNull(Me.tableMaster_Studentactivities.Address1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddress1Null()
            Me(Me.tableMaster_Studentactivities.Address1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddress2Null() As Boolean
            Return Me.IsNull(Me.tableMaster_Studentactivities.Address2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddress2Null()
            Me(Me.tableMaster_Studentactivities.Address2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStudentnameNull() As Boolean
            Return Me.IsNull(Me.tableMaster_Studentactivities.StudentnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStudentnameNull()
            Me(Me.tableMaster_Studentactivities.StudentnameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class View_StudentmarklistRow
        Inherits Global.System.Data.DataRow
        
        Private tableView_Studentmarklist As View_StudentmarklistDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableView_Studentmarklist = CType(Me.Table,View_StudentmarklistDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Exam() As String
            Get
                Try 
                    Return CType(Me(Me.tableView_Studentmarklist.ExamColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Exam' in table 'View_Studentmarklist' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_Studentmarklist.ExamColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Student() As String
            Get
                Try 
                    Return CType(Me(Me.tableView_Studentmarklist.StudentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Student' in table 'View_Studentmarklist' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_Studentmarklist.StudentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Subject() As String
            Get
                Try 
                    Return CType(Me(Me.tableView_Studentmarklist.SubjectColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Subject' in table 'View_Studentmarklist' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_Studentmarklist.SubjectColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Minimum() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableView_Studentmarklist.MinimumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Minimum' in table 'View_Studentmarklist' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_Studentmarklist.MinimumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Maximum() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableView_Studentmarklist.MaximumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Maximum' in table 'View_Studentmarklist' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_Studentmarklist.MaximumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mark() As String
            Get
                Try 
                    Return CType(Me(Me.tableView_Studentmarklist.MarkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mark' in table 'View_Studentmarklist' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_Studentmarklist.MarkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Result() As String
            Get
                Try 
                    Return CType(Me(Me.tableView_Studentmarklist.ResultColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Result' in table 'View_Studentmarklist' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_Studentmarklist.ResultColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Reportname() As String
            Get
                Try 
                    Return CType(Me(Me.tableView_Studentmarklist.ReportnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Reportname' in table 'View_Studentmarklist' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_Studentmarklist.ReportnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Address2() As String
            Get
                Try 
                    Return CType(Me(Me.tableView_Studentmarklist.Address2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Address2' in table 'View_Studentmarklist' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_Studentmarklist.Address2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Address1() As String
            Get
                Try 
                    Return CType(Me(Me.tableView_Studentmarklist.Address1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Address1' in table 'View_Studentmarklist' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_Studentmarklist.Address1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Schoolname() As String
            Get
                Try 
                    Return CType(Me(Me.tableView_Studentmarklist.SchoolnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Schoolname' in table 'View_Studentmarklist' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_Studentmarklist.SchoolnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsExamNull() As Boolean
            Return Me.IsNull(Me.tableView_Studentmarklist.ExamColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetExamNull()
            Me(Me.tableView_Studentmarklist.ExamColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStudentNull() As Boolean
            Return Me.IsNull(Me.tableView_Studentmarklist.StudentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStudentNull()
            Me(Me.tableView_Studentmarklist.StudentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSubjectNull() As Boolean
            Return Me.IsNull(Me.tableView_Studentmarklist.SubjectColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSubjectNull()
            Me(Me.tableView_Studentmarklist.SubjectColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMinimumNull() As Boolean
            Return Me.IsNull(Me.tableView_Studentmarklist.MinimumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMinimumNull()
            Me(Me.tableView_Studentmarklist.MinimumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMaximumNull() As Boolean
            Return Me.IsNull(Me.tableView_Studentmarklist.MaximumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMaximumNull()
            Me(Me.tableView_Studentmarklist.MaximumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMarkNull() As Boolean
            Return Me.IsNull(Me.tableView_Studentmarklist.MarkColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMarkNull()
            Me(Me.tableView_Studentmarklist.MarkColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsResultNull() As Boolean
            Return Me.IsNull(Me.tableView_Studentmarklist.ResultColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetResultNull()
            Me(Me.tableView_Studentmarklist.ResultColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReportnameNull() As Boolean
            Return Me.IsNull(Me.tableView_Studentmarklist.ReportnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReportnameNull()
            Me(Me.tableView_Studentmarklist.ReportnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddress2Null() As Boolean
            Return Me.IsNull(Me.tableView_Studentmarklist.Address2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddress2Null()
            Me(Me.tableView_Studentmarklist.Address2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddress1Null() As Boolean
            Return Me.IsNull(Me.tableView_Studentmarklist.Address1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddress1Null()
            Me(Me.tableView_Studentmarklist.Address1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSchoolnameNull() As Boolean
            Return Me.IsNull(Me.tableView_Studentmarklist.SchoolnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSchoolnameNull()
            Me(Me.tableView_Studentmarklist.SchoolnameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class StaffattendanceRow
        Inherits Global.System.Data.DataRow
        
        Private tableStaffattendance As StaffattendanceDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableStaffattendance = CType(Me.Table,StaffattendanceDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Account() As Long
            Get
                Try 
                    Return CType(Me(Me.tableStaffattendance.AccountColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Account' in table 'Staffattendance' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStaffattendance.AccountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Day() As String
            Get
                Try 
                    Return CType(Me(Me.tableStaffattendance.DayColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Day' in table 'Staffattendance' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStaffattendance.DayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Present() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableStaffattendance.PresentColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Present' in table 'Staffattendance' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStaffattendance.PresentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Companyname() As String
            Get
                Try 
                    Return CType(Me(Me.tableStaffattendance.CompanynameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Companyname' in table 'Staffattendance' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStaffattendance.CompanynameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Address1() As String
            Get
                Try 
                    Return CType(Me(Me.tableStaffattendance.Address1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Address1' in table 'Staffattendance' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStaffattendance.Address1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Address2() As String
            Get
                Try 
                    Return CType(Me(Me.tableStaffattendance.Address2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Address2' in table 'Staffattendance' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStaffattendance.Address2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Staffname() As String
            Get
                Try 
                    Return CType(Me(Me.tableStaffattendance.StaffnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Staffname' in table 'Staffattendance' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStaffattendance.StaffnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Reportdata() As String
            Get
                Try 
                    Return CType(Me(Me.tableStaffattendance.ReportdataColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Reportdata' in table 'Staffattendance' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStaffattendance.ReportdataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAccountNull() As Boolean
            Return Me.IsNull(Me.tableStaffattendance.AccountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAccountNull()
            Me(Me.tableStaffattendance.AccountColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
