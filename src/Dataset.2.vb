' Dataset is a DataSet that holds typed row classes: FeestypeBalanceRow, AdmissionStudentRow and
' FeesbalanceRow. Each row class keeps a reference to its own typed table and uses that table's
' column objects to read and write cells through DataRow's indexer. Each value property has a
' getter that casts the stored Object to String, Long or Decimal. A null cell surfaces as a
' StrongTypingException rather than a default value. Each column also gets an IsXNull/SetXNull
' pair, so callers test a cell with IsXNull before reading it and clear a cell with SetXNull
' instead of assigning Nothing.
Partial Public Class Dataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class FeestypeBalanceRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Reads and writes the Feesterm cell as a String, using the FeestermColumn object from the
        ''' typed table. The getter has no null path of its own, so code that may meet an empty cell
        ''' calls IsFeestermNull first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Feesterm() As String
            Get
                Try 
                    ' For a null cell the DataRow indexer returns DBNull.Value, and CType cannot
                    ' turn DBNull into a String, so this line throws InvalidCastException. The
                    ' Catch below rethrows it as StrongTypingException naming the column and
                    ' table, with the original as the inner exception.
                    Return CType(Me(Me.tableFeestypeBalance.FeestermColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Feesterm' in table 'FeestypeBalance' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing through the indexer changes the row's current value at once, unless the
                ' row is inside BeginEdit, and raises the table's column-change events. A value
                ' that the column's DataType cannot take is rejected by DataRow itself, not by
                ' this setter.
                Me(Me.tableFeestypeBalance.FeestermColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Holds Balance as a Long. A cell holding 1500 reads back as 1500. A DBNull cell does not
        ''' read as 0; the getter throws StrongTypingException instead, so totals over many rows
        ''' must skip rows where IsBalanceNull is True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Balance() As Long
            Get
                Try 
                    ' CType from Object to Long follows Visual Basic's runtime conversion rules,
                    ' so the cell's content only has to be convertible to Long, not already boxed
                    ' as a Long.
                    Return CType(Me(Me.tableFeestypeBalance.BalanceColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Balance' in table 'FeestypeBalance' is DBNull.", e)
                End Try
            End Get
            Set
                ' Because the parameter is a Long, writing Balance = Nothing stores 0 rather than
                ' an empty cell; SetBalanceNull is the way to clear it.
                Me(Me.tableFeestypeBalance.BalanceColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Uses DataRow.IsNull on the column object, which looks at the current value. A newly
        ''' added row whose School was never assigned reports True here unless the column supplies a
        ''' default.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSchoolNull() As Boolean
            Return Me.IsNull(Me.tableFeestypeBalance.SchoolColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSchoolNull()
            ' Convert.DBNull is the same object as DBNull.Value, so after this call IsSchoolNull
            ' returns True. A column declared with AllowDBNull False refuses the assignment with
            ' NoNullAllowedException.
            Me(Me.tableFeestypeBalance.SchoolColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddressNull() As Boolean
            ' Tests the Address cell of this FeestypeBalanceRow; it pairs with SetAddressNull just
            ' below, which writes DBNull into the same column.
            Return Me.IsNull(Me.tableFeestypeBalance.AddressColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddressNull()
            Me(Me.tableFeestypeBalance.AddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAcademicYearNull() As Boolean
            ' True when AcademicYear holds DBNull in the current version of the row; values kept
            ' only in the original version after an edit are not consulted.
            Return Me.IsNull(Me.tableFeestypeBalance.AcademicYearColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAcademicYearNull()
            Me(Me.tableFeestypeBalance.AcademicYearColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReportTitleNull() As Boolean
            ' Tests ReportTitleColumn. It is read through the same typed table reference as every
            ' other accessor, so it relies on tableFeestypeBalance being set before any member is
            ' used.
            Return Me.IsNull(Me.tableFeestypeBalance.ReportTitleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReportTitleNull()
            Me(Me.tableFeestypeBalance.ReportTitleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNameNull() As Boolean
            ' Reports whether the Name cell is empty; clearing it with SetNameNull below makes
            ' this return True until a new value is written.
            Return Me.IsNull(Me.tableFeestypeBalance.NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNameNull()
            Me(Me.tableFeestypeBalance.NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAdmissionNoNull() As Boolean
            Return Me.IsNull(Me.tableFeestypeBalance.AdmissionNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAdmissionNoNull()
            Me(Me.tableFeestypeBalance.AdmissionNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Despite the underscore in its name, this checks the ClassColumn cell and pairs with
        ''' Set_ClassNull below.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_ClassNull() As Boolean
            Return Me.IsNull(Me.tableFeestypeBalance.ClassColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_ClassNull()
            Me(Me.tableFeestypeBalance.ClassColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSectionNull() As Boolean
            Return Me.IsNull(Me.tableFeestypeBalance.SectionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSectionNull()
            Me(Me.tableFeestypeBalance.SectionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFeestypeNull() As Boolean
            ' Tests the Feestype cell; like the other checks, it reads the value without casting,
            ' so it never throws for DBNull.
            Return Me.IsNull(Me.tableFeestypeBalance.FeestypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFeestypeNull()
            Me(Me.tableFeestypeBalance.FeestypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFeestermNull() As Boolean
            ' Guard for the Feesterm getter above: when this returns True, reading Feesterm would
            ' throw StrongTypingException.
            Return Me.IsNull(Me.tableFeestypeBalance.FeestermColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFeestermNull()
            ' Clears Feesterm. Afterwards, reading the Feesterm property throws until a String is
            ' assigned again.
            Me(Me.tableFeestypeBalance.FeestermColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBalanceNull() As Boolean
            ' Example sequence: SetBalanceNull makes this return True, and reading Balance then
            ' throws. Setting Balance = 250 makes this return False, and Balance then returns 250.
            Return Me.IsNull(Me.tableFeestypeBalance.BalanceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBalanceNull()
            ' Writing DBNull marks an unchanged row that is attached to a table as Modified, the
            ' same as assigning a real value does.
            Me(Me.tableFeestypeBalance.BalanceColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class AdmissionStudentRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed table that owns this row. It is set once in the constructor, and every accessor
        ''' reads column objects from it instead of looking columns up by name.
        ''' </summary>
        Private tableAdmissionStudent As AdmissionStudentDataTable
        
        ''' <summary>
        ''' Takes a DataRowBuilder, which only a DataTable supplies, and the constructor is Friend.
        ''' Rows are therefore obtained from the table rather than created with New by outside code.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Me.Table is only available after MyBase.New(rb) has attached the row, so the cast
            ' has to come second. It throws InvalidCastException if the builder belongs to a table
            ' that is not an AdmissionStudentDataTable.
            Me.tableAdmissionStudent = CType(Me.Table,AdmissionStudentDataTable)
        End Sub
        
        ''' <summary>
        ''' Reads and writes the A_Type cell as a String; use IsA_TypeNull before reading when the
        ''' cell may be empty.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A_Type() As String
            Get
                Try 
                    ' A DBNull cell makes this cast fail, and the failure is reported as
                    ' StrongTypingException naming column 'A_Type'.
                    Return CType(Me(Me.tableAdmissionStudent.A_TypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_Type' in table 'AdmissionStudent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdmissionStudent.A_TypeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Property T stores a Long in TColumn. Like the other Long accessors, it throws on DBNull
        ''' instead of returning 0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property T() As Long
            Get
                Try 
                    Return CType(Me(Me.tableAdmissionStudent.TColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'T' in table 'AdmissionStudent' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing T = Nothing stores 0 because the value is a Long; call SetTNull to make
                ' the cell empty.
                Me(Me.tableAdmissionStudent.TColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Property G is a String accessor over GColumn, with the same
        ''' DBNull-to-StrongTypingException path as A_Type.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property G() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdmissionStudent.GColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'G' in table 'AdmissionStudent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdmissionStudent.GColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Property Cls reads ClsColumn as a String; IsClsNull and SetClsNull further down form its
        ''' null pair.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cls() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdmissionStudent.ClsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cls' in table 'AdmissionStudent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdmissionStudent.ClsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property School() As String
            Get
                Try 
                    ' The cast throws InvalidCastException only when the cell is not convertible
                    ' to String, which for this column means DBNull. Any String, including an
                    ' empty one, is returned as stored.
                    Return CType(Me(Me.tableAdmissionStudent.SchoolColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'School' in table 'AdmissionStudent' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning Nothing to a String setter passes a null reference rather than DBNull.
                ' Code that wants an empty cell should call SetSchoolNull so that IsSchoolNull
                ' reports it.
                Me(Me.tableAdmissionStudent.SchoolColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Address() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdmissionStudent.AddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Address' in table 'AdmissionStudent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdmissionStudent.AddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Report() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdmissionStudent.ReportColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Report' in table 'AdmissionStudent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdmissionStudent.ReportColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Property CID reads CIDColumn as a String; the exception text below names the column
        ''' 'CID' in table 'AdmissionStudent'.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdmissionStudent.CIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CID' in table 'AdmissionStudent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdmissionStudent.CIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads the Gender cell as a String; check IsGenderNull first when rows may come back with
        ''' the column empty.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Gender() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdmissionStudent.GenderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Gender' in table 'AdmissionStudent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdmissionStudent.GenderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA_TypeNull() As Boolean
            ' Checks A_TypeColumn without casting, so it is the one way to inspect this cell that
            ' never throws for DBNull.
            Return Me.IsNull(Me.tableAdmissionStudent.A_TypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA_TypeNull()
            Me(Me.tableAdmissionStudent.A_TypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTNull() As Boolean
            ' Guard for T: when this returns True, reading T throws StrongTypingException, so
            ' callers summing T across rows should test this first.
            Return Me.IsNull(Me.tableAdmissionStudent.TColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTNull()
            ' Clears T to DBNull. Afterwards IsTNull returns True and the T getter throws until a
            ' Long is assigned.
            Me(Me.tableAdmissionStudent.TColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGNull() As Boolean
            Return Me.IsNull(Me.tableAdmissionStudent.GColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGNull()
            Me(Me.tableAdmissionStudent.GColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClsNull() As Boolean
            ' Tests ClsColumn. Clearing it with SetClsNull below and then reading Cls leads to the
            ' StrongTypingException path.
            Return Me.IsNull(Me.tableAdmissionStudent.ClsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClsNull()
            Me(Me.tableAdmissionStudent.ClsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSchoolNull() As Boolean
            Return Me.IsNull(Me.tableAdmissionStudent.SchoolColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSchoolNull()
            Me(Me.tableAdmissionStudent.SchoolColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddressNull() As Boolean
            Return Me.IsNull(Me.tableAdmissionStudent.AddressColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddressNull()
            ' Clears the Address cell of this AdmissionStudentRow only; the Address cells of the
            ' other row classes belong to their own tables.
            Me(Me.tableAdmissionStudent.AddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReportNull() As Boolean
            Return Me.IsNull(Me.tableAdmissionStudent.ReportColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReportNull()
            Me(Me.tableAdmissionStudent.ReportColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCIDNull() As Boolean
            ' Tests the CID cell; the result reflects the row's current version, including
            ' uncommitted edits.
            Return Me.IsNull(Me.tableAdmissionStudent.CIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCIDNull()
            Me(Me.tableAdmissionStudent.CIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGenderNull() As Boolean
            Return Me.IsNull(Me.tableAdmissionStudent.GenderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGenderNull()
            ' Last null setter of AdmissionStudentRow; like the others, it goes through the
            ' indexer, so column-change events fire and the table's null rules apply.
            Me(Me.tableAdmissionStudent.GenderColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class FeesbalanceRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Works the same way as the AdmissionStudentRow constructor: the base call attaches the
        ''' row to its table, and only then can Me.Table be cast to FeesbalanceDataTable and stored
        ''' for the accessors below.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Every accessor in FeesbalanceRow reads its column objects through tableFeesbalance,
            ' so this assignment must succeed before any property or null check is used.
            Me.tableFeesbalance = CType(Me.Table,FeesbalanceDataTable)
        End Sub
        
        ''' <summary>
        ''' Reads and writes the School cell of a Feesbalance row as a String; IsSchoolNull guards
        ''' the getter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property School() As String
            Get
                Try 
                    Return CType(Me(Me.tableFeesbalance.SchoolColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'School' in table 'Feesbalance' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFeesbalance.SchoolColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Address() As String
            Get
                Try 
                    Return CType(Me(Me.tableFeesbalance.AddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Address' in table 'Feesbalance' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFeesbalance.AddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Report() As String
            Get
                Try 
                    Return CType(Me(Me.tableFeesbalance.ReportColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Report' in table 'Feesbalance' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFeesbalance.ReportColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads the Student cell as a String; the matching IsStudentNull and SetStudentNull appear
        ''' further down.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Student() As String
            Get
                Try 
                    Return CType(Me(Me.tableFeesbalance.StudentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Student' in table 'Feesbalance' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFeesbalance.StudentColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' AdmissionNo is held as a String, so values keep any leading zeros and are compared as
        ''' text, not as numbers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AdmissionNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableFeesbalance.AdmissionNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AdmissionNo' in table 'Feesbalance' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFeesbalance.AdmissionNoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The property is named _Class because Class is a reserved word in Visual Basic. It reads
        ''' ClassColumn, and the exception text refers to the column as 'Class'.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _Class() As String
            Get
                Try 
                    Return CType(Me(Me.tableFeesbalance.ClassColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Class' in table 'Feesbalance' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFeesbalance.ClassColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Section() As String
            Get
                Try 
                    Return CType(Me(Me.tableFeesbalance.SectionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Section' in table 'Feesbalance' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFeesbalance.SectionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Feestype() As String
            Get
                Try 
                    Return CType(Me(Me.tableFeesbalance.FeestypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Feestype' in table 'Feesbalance' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFeesbalance.FeestypeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Monthyear is kept as a String, so this accessor does no date parsing or validation of
        ''' its own.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Monthyear() As String
            Get
                Try 
                    Return CType(Me(Me.tableFeesbalance.MonthyearColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Monthyear' in table 'Feesbalance' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFeesbalance.MonthyearColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Amount is a Long while Paid is a Decimal. In Visual Basic, Amount - Paid therefore
        ''' widens to Decimal; for example, Amount 1000 and Paid 250.50 give 749.50.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Amount() As Long
            Get
                Try 
                    ' Like the other Long getters, this throws StrongTypingException for an empty
                    ' cell, so a missing Amount cannot be mistaken for 0.
                    Return CType(Me(Me.tableFeesbalance.AmountColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Amount' in table 'Feesbalance' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFeesbalance.AmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AcademicYear() As String
            Get
                Try 
                    Return CType(Me(Me.tableFeesbalance.AcademicYearColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcademicYear' in table 'Feesbalance' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFeesbalance.AcademicYearColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Balance is a Long here, as it is in FeestypeBalanceRow. Mixing it with Paid promotes the
        ''' arithmetic to Decimal, while mixing it with Amount keeps it Long.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Balance() As Long
            Get
                Try 
                    Return CType(Me(Me.tableFeesbalance.BalanceColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Balance' in table 'Feesbalance' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFeesbalance.BalanceColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Paid is the only Decimal column shown, so it can hold fractional amounts such as 250.50
        ''' that the Long columns cannot.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Paid() As Decimal
            Get
                Try 
                    ' CType to Decimal uses Visual Basic's runtime conversion, so a cell holding
                    ' another numeric type converts instead of failing. A DBNull cell fails and is
                    ' reported as StrongTypingException.
                    Return CType(Me(Me.tableFeesbalance.PaidColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Paid' in table 'Feesbalance' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing Paid = Nothing stores 0D, not an empty cell, because the value is a
                ' Decimal.
                Me(Me.tableFeesbalance.PaidColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads the CID cell as a String, with the same DBNull handling as the other String
        ''' accessors in this class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CID() As String
            Get
                Try 
                    Return CType(Me(Me.tableFeesbalance.CIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CID' in table 'Feesbalance' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFeesbalance.CIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSchoolNull() As Boolean
            Return Me.IsNull(Me.tableFeesbalance.SchoolColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSchoolNull()
            Me(Me.tableFeesbalance.SchoolColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddressNull() As Boolean
            Return Me.IsNull(Me.tableFeesbalance.AddressColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddressNull()
            Me(Me.tableFeesbalance.AddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReportNull() As Boolean
            Return Me.IsNull(Me.tableFeesbalance.ReportColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReportNull()
            Me(Me.tableFeesbalance.ReportColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStudentNull() As Boolean
            Return Me.IsNull(Me.tableFeesbalance.StudentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStudentNull()
            Me(Me.tableFeesbalance.StudentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAdmissionNoNull() As Boolean
            Return Me.IsNull(Me.tableFeesbalance.AdmissionNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAdmissionNoNull()
            Me(Me.tableFeesbalance.AdmissionNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_ClassNull() As Boolean
            ' Despite its name, this checks ClassColumn and is the guard to call before reading
            ' the _Class property.
            Return Me.IsNull(Me.tableFeesbalance.ClassColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_ClassNull()
            Me(Me.tableFeesbalance.ClassColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSectionNull() As Boolean
            Return Me.IsNull(Me.tableFeesbalance.SectionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSectionNull()
            Me(Me.tableFeesbalance.SectionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFeestypeNull() As Boolean
            Return Me.IsNull(Me.tableFeesbalance.FeestypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFeestypeNull()
            Me(Me.tableFeesbalance.FeestypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMonthyearNull() As Boolean
            ' Tests Monthyear; when this returns True, reading Monthyear throws
            ' StrongTypingException naming table 'Feesbalance'.
            Return Me.IsNull(Me.tableFeesbalance.MonthyearColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMonthyearNull()
            Me(Me.tableFeesbalance.MonthyearColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAmountNull() As Boolean
            ' Guard for Amount: test this before reading Amount, especially when summing amounts
            ' across rows, because the getter throws rather than returning 0 for an empty cell.
            Return Me.IsNull(Me.tableFeesbalance.AmountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAmountNull()
            Me(Me.tableFeesbalance.AmountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAcademicYearNull() As Boolean
            Return Me.IsNull(Me.tableFeesbalance.AcademicYearColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAcademicYearNull()
            Me(Me.tableFeesbalance.AcademicYearColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBalanceNull() As Boolean
            ' Tests the Balance cell of a Feesbalance row; it has no link to the Balance cell of
            ' FeestypeBalanceRow, which lives in its own table.
            Return Me.IsNull(Me.tableFeesbalance.BalanceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBalanceNull()
            ' Clears Balance to DBNull, which makes IsBalanceNull return True. Writing Balance =
            ' Nothing would store 0 instead.
            Me(Me.tableFeesbalance.BalanceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPaidNull() As Boolean
            ' Guard for the Paid getter: when this returns True, reading Paid throws
            ' StrongTypingException instead of yielding 0D.
            Return Me.IsNull(Me.tableFeesbalance.PaidColumn)
        End Function
        
    End Class
    
End Class
