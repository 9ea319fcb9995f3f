' Gives each Studentattendance row typed access to its columns. The numbered properties read and
' write Long values through the DataRow indexer, looking up their DataColumn through the row's
' tableStudentattendance field. The paired Is...Null and Set...Null methods test for DBNull and
' store it. Reading a numbered property whose column holds DBNull raises StrongTypingException, so
' callers test the matching Is...Null method before reading and call Set...Null to clear a value.
' Every read and write goes through the DataRow indexer, so the column's constraints, the row's
' state rules and its change tracking apply to each access.
Partial Public Class Dataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class StudentattendanceRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The DebuggerNonUserCode attribute on every accessor makes a debugger with Just My Code
        ''' enabled step over these members, so stepping into row._4 goes straight back to the
        ''' caller's code.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _4() As Long
            Get
                ' Only the conversion sits inside the Try. The indexer returns an Object, and
                ' CType turns it into Long. A DBNull stored in the column cannot become a Long, so
                ' the cast throws InvalidCastException.
                Try 
                    ' Example: with 7 stored in column '4', the indexer returns the boxed value
                    ' and the getter returns 7L. With DBNull stored, control goes to the Catch and
                    ' no value is returned.
                    Return CType(Me(Me.tableStudentattendance._4Column),Long)
                Catch e As Global.System.InvalidCastException
                    ' The original InvalidCastException becomes the InnerException, so the
                    ' conversion failure is kept. Callers avoid this path by testing Is_4Null
                    ' before reading _4.
                    Throw New Global.System.Data.StrongTypingException("The value for column '4' in table 'Studentattendance' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing through the indexer, not a field, lets DataRow enforce the column's
                ' constraints and record the change. If the row is in the Unchanged state in its
                ' table, the assignment leaves it Modified until AcceptChanges is called.
                Me(Me.tableStudentattendance._4Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same read/write pattern as _4, applied to column '5'.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _5() As Long
            Get
                Try 
                    ' The getter returns a Long only when the stored value converts. Any loop that
                    ' reads several numbered properties in turn stops at the first column holding
                    ' DBNull unless it tests each one first.
                    Return CType(Me(Me.tableStudentattendance._5Column),Long)
                Catch e As Global.System.InvalidCastException
                    ' The message names column '5' and table 'Studentattendance', so the exception
                    ' text identifies which property failed.
                    Throw New Global.System.Data.StrongTypingException("The value for column '5' in table 'Studentattendance' is DBNull.", e)
                End Try
            End Get
            Set
                ' Example: row._5 = 12 stores 12. A following Is_5Null returns False, and reading
                ' _5 returns 12.
                Me(Me.tableStudentattendance._5Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Column '6' follows the same rules: DBNull on read throws StrongTypingException, and a
        ''' Long on write goes through the indexer.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _6() As Long
            Get
                Try 
                    ' The DataColumn is fetched from tableStudentattendance on every call. The
                    ' getter and setter always use whatever object that table exposes for column
                    ' '6' at that moment.
                    Return CType(Me(Me.tableStudentattendance._6Column),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '6' in table 'Studentattendance' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning Nothing to this Long property stores 0, because Nothing becomes the
                ' Long default before the indexer sees it. Is_6Null then returns False. Clearing
                ' the column needs Set_6Null.
                Me(Me.tableStudentattendance._6Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Column '7' accessor; like the others, it holds no value of its own, and the row's
        ''' storage is the only copy.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _7() As Long
            Get
                Try 
                    Return CType(Me(Me.tableStudentattendance._7Column),Long)
                Catch e As Global.System.InvalidCastException
                    ' The StrongTypingException is what callers see instead of the cast error, so
                    ' the handling code catches StrongTypingException and not
                    ' InvalidCastException.
                    Throw New Global.System.Data.StrongTypingException("The value for column '7' in table 'Studentattendance' is DBNull.", e)
                End Try
            End Get
            Set
                ' The DataRow indexer raises its own exceptions on write. If the row has been
                ' deleted, DeletedRowInaccessibleException is thrown. If the column is read-only
                ' and the row is attached, ReadOnlyException is thrown. Either one passes through
                ' to the caller, because this setter has no Try.
                Me(Me.tableStudentattendance._7Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Column '8' accessor.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _8() As Long
            Get
                Try 
                    ' Example: with DBNull stored, reading row._8 converts nothing, and the caller
                    ' receives StrongTypingException with the InvalidCastException inside.
                    Return CType(Me(Me.tableStudentattendance._8Column),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '8' in table 'Studentattendance' is DBNull.", e)
                End Try
            End Get
            Set
                ' A write followed by RejectChanges on an attached row restores the column's
                ' previous value, because the indexer records the change in the row's versions.
                Me(Me.tableStudentattendance._8Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Column '9' accessor, same pattern.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _9() As Long
            Get
                Try 
                    Return CType(Me(Me.tableStudentattendance._9Column),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '9' in table 'Studentattendance' is DBNull.", e)
                End Try
            End Get
            Set
                ' The value passed in is boxed as a Long before it reaches the column. The
                ' column's own data type decides whether the value is stored as is or rejected.
                Me(Me.tableStudentattendance._9Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Column '10' accessor, same pattern.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _10() As Long
            Get
                Try 
                    ' Long covers −9,223,372,036,854,775,808 to 9,223,372,036,854,775,807. Any
                    ' stored value that converts into that range is returned unchanged.
                    Return CType(Me(Me.tableStudentattendance._10Column),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '10' in table 'Studentattendance' is DBNull.", e)
                End Try
            End Get
            Set
                ' The getter, setter and the Is_10Null and Set_10Null methods all address the same
                ' _10Column object, so a change through one is seen by the others at once.
                Me(Me.tableStudentattendance._10Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Column '11' accessor.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _11() As Long
            Get
                Try 
                    Return CType(Me(Me.tableStudentattendance._11Column),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '11' in table 'Studentattendance' is DBNull.", e)
                End Try
            End Get
            Set
                ' Setting _11 after Set_11Null replaces the DBNull, and Is_11Null returns False
                ' again.
                Me(Me.tableStudentattendance._11Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Column '12' accessor, same pattern.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _12() As Long
            Get
                Try 
                    Return CType(Me(Me.tableStudentattendance._12Column),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '12' in table 'Studentattendance' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStudentattendance._12Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Column '13' accessor.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _13() As Long
            Get
                Try 
                    Return CType(Me(Me.tableStudentattendance._13Column),Long)
                Catch e As Global.System.InvalidCastException
                    ' The exception is thrown from inside the getter, so the read fails before any
                    ' value reaches the caller's variable. That variable keeps whatever it held
                    ' before.
                    Throw New Global.System.Data.StrongTypingException("The value for column '13' in table 'Studentattendance' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStudentattendance._13Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Columns '14' through '31' repeat this accessor unchanged apart from the column they
        ''' address and the name in their message.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _14() As Long
            Get
                Try 
                    Return CType(Me(Me.tableStudentattendance._14Column),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '14' in table 'Studentattendance' is DBNull.", e)
                End Try
            End Get
            Set
                ' Example: row._14 = 0 stores 0, not DBNull. Is_14Null returns False, and reading
                ' _14 returns 0.
                Me(Me.tableStudentattendance._14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _15() As Long
            Get
                Try 
                    Return CType(Me(Me.tableStudentattendance._15Column),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '15' in table 'Studentattendance' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStudentattendance._15Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Column '16' accessor.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _16() As Long
            Get
                Try 
                    Return CType(Me(Me.tableStudentattendance._16Column),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '16' in table 'Studentattendance' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStudentattendance._16Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Column '17' accessor.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _17() As Long
            Get
                Try 
                    Return CType(Me(Me.tableStudentattendance._17Column),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '17' in table 'Studentattendance' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStudentattendance._17Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Column '18' accessor.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _18() As Long
            Get
                Try 
                    Return CType(Me(Me.tableStudentattendance._18Column),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '18' in table 'Studentattendance' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStudentattendance._18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _19() As Long
            Get
                Try 
                    Return CType(Me(Me.tableStudentattendance._19Column),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '19' in table 'Studentattendance' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStudentattendance._19Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Column '20' accessor.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _20() As Long
            Get
                Try 
                    Return CType(Me(Me.tableStudentattendance._20Column),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '20' in table 'Studentattendance' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStudentattendance._20Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Column '21' accessor.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _21() As Long
            Get
                Try 
                    Return CType(Me(Me.tableStudentattendance._21Column),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '21' in table 'Studentattendance' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStudentattendance._21Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Column '22' accessor.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _22() As Long
            Get
                Try 
                    Return CType(Me(Me.tableStudentattendance._22Column),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '22' in table 'Studentattendance' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStudentattendance._22Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Column '23' accessor.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _23() As Long
            Get
                Try 
                    Return CType(Me(Me.tableStudentattendance._23Column),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '23' in table 'Studentattendance' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStudentattendance._23Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Column '24' accessor.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _24() As Long
            Get
                Try 
                    Return CType(Me(Me.tableStudentattendance._24Column),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '24' in table 'Studentattendance' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStudentattendance._24Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Column '25' accessor.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _25() As Long
            Get
                Try 
                    Return CType(Me(Me.tableStudentattendance._25Column),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '25' in table 'Studentattendance' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStudentattendance._25Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Column '26' accessor.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _26() As Long
            Get
                Try 
                    Return CType(Me(Me.tableStudentattendance._26Column),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '26' in table 'Studentattendance' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStudentattendance._26Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Column '27' accessor.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _27() As Long
            Get
                Try 
                    Return CType(Me(Me.tableStudentattendance._27Column),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '27' in table 'Studentattendance' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStudentattendance._27Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Column '28' accessor.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _28() As Long
            Get
                Try 
                    Return CType(Me(Me.tableStudentattendance._28Column),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '28' in table 'Studentattendance' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStudentattendance._28Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Column '29' accessor.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _29() As Long
            Get
                Try 
                    Return CType(Me(Me.tableStudentattendance._29Column),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '29' in table 'Studentattendance' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStudentattendance._29Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Column '30' accessor.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _30() As Long
            Get
                Try 
                    Return CType(Me(Me.tableStudentattendance._30Column),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '30' in table 'Studentattendance' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStudentattendance._30Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Column '31', the highest-numbered property shown. Reads and writes follow the same
        ''' pattern as _4.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _31() As Long
            Get
                Try 
                    Return CType(Me(Me.tableStudentattendance._31Column),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '31' in table 'Studentattendance' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStudentattendance._31Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each Is...Null method asks DataRow.IsNull about one column. It returns True only when
        ''' the stored value is DBNull and never throws for a null value, so it is the guard to call
        ''' before a typed getter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSchoolNull() As Boolean
            Return Me.IsNull(Me.tableStudentattendance.SchoolColumn)
        End Function
        
        ''' <summary>
        ''' Each Set...Null method writes Convert.DBNull, which is DBNull.Value, through the
        ''' indexer. If the column does not allow DBNull, DataRow rejects the write with its
        ''' null-constraint exception instead of clearing the value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSchoolNull()
            Me(Me.tableStudentattendance.SchoolColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Address1 is tested the same way as School. A freshly added row whose Address1 was never
        ''' assigned reports True here if the column's default is DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddress1Null() As Boolean
            Return Me.IsNull(Me.tableStudentattendance.Address1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddress1Null()
            ' Clearing through the indexer counts as a change, so an attached Unchanged row
            ' becomes Modified just as it would on a normal write.
            Me(Me.tableStudentattendance.Address1Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks the Student column for DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStudentNull() As Boolean
            Return Me.IsNull(Me.tableStudentattendance.StudentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStudentNull()
            Me(Me.tableStudentattendance.StudentColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks the AdmissionNo column for DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAdmissionNoNull() As Boolean
            Return Me.IsNull(Me.tableStudentattendance.AdmissionNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAdmissionNoNull()
            Me(Me.tableStudentattendance.AdmissionNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks the Section column for DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSectionNull() As Boolean
            Return Me.IsNull(Me.tableStudentattendance.SectionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSectionNull()
            Me(Me.tableStudentattendance.SectionColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks the Description column for DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableStudentattendance.DescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescriptionNull()
            Me(Me.tableStudentattendance.DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks the Month column for DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMonthNull() As Boolean
            Return Me.IsNull(Me.tableStudentattendance.MonthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMonthNull()
            Me(Me.tableStudentattendance.MonthColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks the Present column for DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPresentNull() As Boolean
            Return Me.IsNull(Me.tableStudentattendance.PresentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPresentNull()
            Me(Me.tableStudentattendance.PresentColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks the Absent column for DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAbsentNull() As Boolean
            Return Me.IsNull(Me.tableStudentattendance.AbsentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAbsentNull()
            Me(Me.tableStudentattendance.AbsentColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks the Totaldays column for DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotaldaysNull() As Boolean
            Return Me.IsNull(Me.tableStudentattendance.TotaldaysColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotaldaysNull()
            Me(Me.tableStudentattendance.TotaldaysColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks the Average column for DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAverageNull() As Boolean
            Return Me.IsNull(Me.tableStudentattendance.AverageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAverageNull()
            Me(Me.tableStudentattendance.AverageColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Columns '1' through '3' have Is/Set null helpers here, but no typed getter among these
        ''' members. Reading them goes through the indexer directly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_1Null() As Boolean
            Return Me.IsNull(Me.tableStudentattendance._1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_1Null()
            Me(Me.tableStudentattendance._1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_2Null() As Boolean
            Return Me.IsNull(Me.tableStudentattendance._2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_2Null()
            Me(Me.tableStudentattendance._2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_3Null() As Boolean
            Return Me.IsNull(Me.tableStudentattendance._3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_3Null()
            Me(Me.tableStudentattendance._3Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Example: after Set_4Null, Is_4Null returns True and reading _4 throws
        ''' StrongTypingException. After row._4 = 5, Is_4Null returns False and _4 returns 5.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_4Null() As Boolean
            Return Me.IsNull(Me.tableStudentattendance._4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_4Null()
            ' Storing DBNull through the setter of _4 is not possible because the property type is
            ' Long, so this method is the way to clear that column.
            Me(Me.tableStudentattendance._4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_5Null() As Boolean
            Return Me.IsNull(Me.tableStudentattendance._5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_5Null()
            Me(Me.tableStudentattendance._5Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The Is_nNull methods for the numbered columns test exactly the columns that the matching
        ''' _n properties read, so each check matches one getter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_6Null() As Boolean
            Return Me.IsNull(Me.tableStudentattendance._6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_6Null()
            Me(Me.tableStudentattendance._6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_7Null() As Boolean
            Return Me.IsNull(Me.tableStudentattendance._7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_7Null()
            Me(Me.tableStudentattendance._7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_8Null() As Boolean
            Return Me.IsNull(Me.tableStudentattendance._8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_8Null()
            Me(Me.tableStudentattendance._8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_9Null() As Boolean
            Return Me.IsNull(Me.tableStudentattendance._9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_9Null()
            Me(Me.tableStudentattendance._9Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Test before reading _10 to avoid StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_10Null() As Boolean
            Return Me.IsNull(Me.tableStudentattendance._10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_10Null()
            Me(Me.tableStudentattendance._10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_11Null() As Boolean
            Return Me.IsNull(Me.tableStudentattendance._11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_11Null()
            Me(Me.tableStudentattendance._11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_12Null() As Boolean
            Return Me.IsNull(Me.tableStudentattendance._12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_12Null()
            Me(Me.tableStudentattendance._12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_13Null() As Boolean
            Return Me.IsNull(Me.tableStudentattendance._13Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_13Null()
            Me(Me.tableStudentattendance._13Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_14Null() As Boolean
            Return Me.IsNull(Me.tableStudentattendance._14Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_14Null()
            Me(Me.tableStudentattendance._14Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Test before reading _15 to avoid StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_15Null() As Boolean
            Return Me.IsNull(Me.tableStudentattendance._15Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_15Null()
            Me(Me.tableStudentattendance._15Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_16Null() As Boolean
            Return Me.IsNull(Me.tableStudentattendance._16Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_16Null()
            Me(Me.tableStudentattendance._16Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_17Null() As Boolean
            Return Me.IsNull(Me.tableStudentattendance._17Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_17Null()
            Me(Me.tableStudentattendance._17Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_18Null() As Boolean
            Return Me.IsNull(Me.tableStudentattendance._18Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_18Null()
            Me(Me.tableStudentattendance._18Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_19Null() As Boolean
            Return Me.IsNull(Me.tableStudentattendance._19Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_19Null()
            Me(Me.tableStudentattendance._19Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Test before reading _20 to avoid StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_20Null() As Boolean
            Return Me.IsNull(Me.tableStudentattendance._20Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_20Null()
            Me(Me.tableStudentattendance._20Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_21Null() As Boolean
            Return Me.IsNull(Me.tableStudentattendance._21Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_21Null()
            Me(Me.tableStudentattendance._21Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_22Null() As Boolean
            Return Me.IsNull(Me.tableStudentattendance._22Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_22Null()
            Me(Me.tableStudentattendance._22Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for column '23': True means reading _23 would throw StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_23Null() As Boolean
            Return Me.IsNull(Me.tableStudentattendance._23Column)
        End Function
        
    End Class
    
End Class
