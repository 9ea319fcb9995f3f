' Defines the strongly typed row-change plumbing of the Dataset class, plus null helpers for some
' Feessummary columns. Each delegate takes a sender and the event-args class with the same name
' prefix. That class keeps the affected row and a DataRowAction that says what happened to it.
' Only its constructor sets those two values, and handlers read them through read-only Row and
' Action properties. The FeessummaryRow members check or store DBNull in single columns, reaching
' each column through the row's tableFeessummary reference. Option Strict Off lets implicit
' narrowing conversions and late binding compile here, while Option Explicit On still requires
' every variable to be declared.
Option Strict Off
Option Explicit On

Partial Public Class Dataset
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Handler shape for VIEW_Student_Master changes; unlike the untyped DataRowChangeEventHandler,
    ''' e.Row is already a VIEW_Student_MasterRow, so a handler needs no cast from DataRow.
    ''' </summary>
    Public Delegate Sub VIEW_Student_MasterRowChangeEventHandler(ByVal sender As Object, ByVal e As VIEW_Student_MasterRowChangeEvent)
    
    ''' <summary>
    ''' Any method with these two parameters, in this order, can be attached for Studentattendance
    ''' notifications with AddHandler or a Handles clause.
    ''' </summary>
    Public Delegate Sub StudentattendanceRowChangeEventHandler(ByVal sender As Object, ByVal e As StudentattendanceRowChangeEvent)
    
    ''' <summary>
    ''' Section_Data handlers get the sender only as Object, so they must cast it themselves to
    ''' reach whatever raised the event.
    ''' </summary>
    Public Delegate Sub Section_DataRowChangeEventHandler(ByVal sender As Object, ByVal e As Section_DataRowChangeEvent)
    
    ''' <summary>
    ''' Being a Sub, this Strength_Data delegate returns nothing, so a handler has no return value
    ''' through which to report back.
    ''' </summary>
    Public Delegate Sub Strength_DataRowChangeEventHandler(ByVal sender As Object, ByVal e As Strength_DataRowChangeEvent)
    
    ''' <summary>
    ''' Like every delegate, this Staffattendance one is multicast: several handlers can be
    ''' combined, and they run one after another in the order they were added.
    ''' </summary>
    Public Delegate Sub StaffattendanceRowChangeEventHandler(ByVal sender As Object, ByVal e As StaffattendanceRowChangeEvent)
    
    ''' <summary>
    ''' Staffpayroll handlers receive a StaffpayrollRowChangeEvent rather than a
    ''' DataRowChangeEventArgs, so a method written against the untyped event signature needs its
    ''' parameter type changed before it matches.
    ''' </summary>
    Public Delegate Sub StaffpayrollRowChangeEventHandler(ByVal sender As Object, ByVal e As StaffpayrollRowChangeEvent)
    
    ''' <summary>
    ''' Same sender/args pattern as its neighbours; only the row type reached through e.Row differs,
    ''' here View_StudentbalanceRow.
    ''' </summary>
    Public Delegate Sub View_StudentbalanceRowChangeEventHandler(ByVal sender As Object, ByVal e As View_StudentbalanceRowChangeEvent)
    
    ''' <summary>
    ''' DataTable1 is used exactly as named; the delegate and its args class share that prefix.
    ''' </summary>
    Public Delegate Sub DataTable1RowChangeEventHandler(ByVal sender As Object, ByVal e As DataTable1RowChangeEvent)
    
    ''' <summary>
    ''' Through e.Action, a FeestypeBalance handler can tell an added, changed, deleted, committed
    ''' or rolled-back row apart.
    ''' </summary>
    Public Delegate Sub FeestypeBalanceRowChangeEventHandler(ByVal sender As Object, ByVal e As FeestypeBalanceRowChangeEvent)
    
    ''' <summary>
    ''' Both parameters are ByVal, so reassigning e inside an AdmissionLedger handler has no effect
    ''' on the caller, but e.Row still points at the live row, and edits made through it stick.
    ''' </summary>
    Public Delegate Sub AdmissionLedgerRowChangeEventHandler(ByVal sender As Object, ByVal e As AdmissionLedgerRowChangeEvent)
    
    ''' <summary>
    ''' Under VB's relaxed delegate conversion, a handler for AdmissionStudent changes may even
    ''' leave out both parameters if it doesn't use them.
    ''' </summary>
    Public Delegate Sub AdmissionStudentRowChangeEventHandler(ByVal sender As Object, ByVal e As AdmissionStudentRowChangeEvent)
    
    ''' <summary>
    ''' Feesbalance handler signature; a lambda with two matching parameters converts to it as well
    ''' as a named Sub does.
    ''' </summary>
    Public Delegate Sub FeesbalanceRowChangeEventHandler(ByVal sender As Object, ByVal e As FeesbalanceRowChangeEvent)
    
    ''' <summary>
    ''' VB identifiers ignore case, so a reference spelled with different capitals than
    ''' Master_DaIlyactivities still binds to this delegate.
    ''' </summary>
    Public Delegate Sub Master_DaIlyactivitiesRowChangeEventHandler(ByVal sender As Object, ByVal e As Master_DaIlyactivitiesRowChangeEvent)
    
    ''' <summary>
    ''' Master_Studentactivities handlers are typed the same way; mixing it up with the
    ''' Master_DaIlyactivities delegate fails to compile because the args types differ.
    ''' </summary>
    Public Delegate Sub Master_StudentactivitiesRowChangeEventHandler(ByVal sender As Object, ByVal e As Master_StudentactivitiesRowChangeEvent)
    
    ''' <summary>
    ''' Classattendance delegate; a handler's e.Row exposes ClassattendanceRow members directly.
    ''' </summary>
    Public Delegate Sub ClassattendanceRowChangeEventHandler(ByVal sender As Object, ByVal e As ClassattendanceRowChangeEvent)
    
    ''' <summary>
    ''' Exammark handler signature, paired with ExammarkRowChangeEvent.
    ''' </summary>
    Public Delegate Sub ExammarkRowChangeEventHandler(ByVal sender As Object, ByVal e As ExammarkRowChangeEvent)
    
    ''' <summary>
    ''' View_Studentmarklist handler signature; one method can't serve both this and another table's
    ''' delegate unless its second parameter is loosened, since each args class is distinct.
    ''' </summary>
    Public Delegate Sub View_StudentmarklistRowChangeEventHandler(ByVal sender As Object, ByVal e As View_StudentmarklistRowChangeEvent)
    
    ''' <summary>
    ''' Consolidatefeespending delegate, paired with ConsolidatefeespendingRowChangeEvent below.
    ''' </summary>
    Public Delegate Sub ConsolidatefeespendingRowChangeEventHandler(ByVal sender As Object, ByVal e As ConsolidatefeespendingRowChangeEvent)
    
    ''' <summary>
    ''' Shortattendance handlers follow the same two-argument contract.
    ''' </summary>
    Public Delegate Sub ShortattendanceRowChangeEventHandler(ByVal sender As Object, ByVal e As ShortattendanceRowChangeEvent)
    
    ''' <summary>
    ''' View_Studentledgerinfo handler signature; e.Action and e.Row are the only data it carries
    ''' beyond the sender.
    ''' </summary>
    Public Delegate Sub View_StudentledgerinfoRowChangeEventHandler(ByVal sender As Object, ByVal e As View_StudentledgerinfoRowChangeEvent)
    
    ''' <summary>
    ''' BONOFIDE is used exactly as spelled, in capitals, across the delegate, args class and row
    ''' type.
    ''' </summary>
    Public Delegate Sub BONOFIDERowChangeEventHandler(ByVal sender As Object, ByVal e As BONOFIDERowChangeEvent)
    
    ''' <summary>
    ''' TransferCertificate handler signature.
    ''' </summary>
    Public Delegate Sub TransferCertificateRowChangeEventHandler(ByVal sender As Object, ByVal e As TransferCertificateRowChangeEvent)
    
    ''' <summary>
    ''' Counterpart of the DataTable1 delegate for DataTable2; the two are not interchangeable
    ''' because their row types differ.
    ''' </summary>
    Public Delegate Sub DataTable2RowChangeEventHandler(ByVal sender As Object, ByVal e As DataTable2RowChangeEvent)
    
    ''' <summary>
    ''' AttendanceCertificate handler signature.
    ''' </summary>
    Public Delegate Sub AttendanceCertificateRowChangeEventHandler(ByVal sender As Object, ByVal e As AttendanceCertificateRowChangeEvent)
    
    ''' <summary>
    ''' View_Summarybalance handler signature, paired with View_SummarybalanceRowChangeEvent.
    ''' </summary>
    Public Delegate Sub View_SummarybalanceRowChangeEventHandler(ByVal sender As Object, ByVal e As View_SummarybalanceRowChangeEvent)
    
    ''' <summary>
    ''' CONDUCTCERTIFICATE is spelled in capitals throughout, but VB's case-insensitivity means any
    ''' casing of the name resolves here.
    ''' </summary>
    Public Delegate Sub CONDUCTCERTIFICATERowChangeEventHandler(ByVal sender As Object, ByVal e As CONDUCTCERTIFICATERowChangeEvent)
    
    ''' <summary>
    ''' The row type behind this delegate, FeessummaryRow, is the one whose null helpers close this
    ''' file.
    ''' </summary>
    Public Delegate Sub FeessummaryRowChangeEventHandler(ByVal sender As Object, ByVal e As FeessummaryRowChangeEvent)
    
    ''' <summary>
    ''' Event data for VIEW_Student_Master changes: an EventArgs subclass whose two values are set
    ''' once by the constructor and then only read, so every handler of one event sees the same
    ''' pair.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class VIEW_Student_MasterRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' A reference to the changed row, not a snapshot: reading its columns later returns their
        ''' values at that time, not at the moment the event fired.
        ''' </summary>
        Private eventRow As VIEW_Student_MasterRow
        
        ''' <summary>
        ''' DataRowAction is a flags enumeration in System.Data; for example Delete is 1, Change is
        ''' 2 and Add is 16.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Neither argument is checked, so a Nothing row is stored and later returned by Row as
        ''' Nothing. The debugger attribute makes it step over this code as non-user code.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As VIEW_Student_MasterRow, ByVal action As Global.System.Data.DataRowAction)
            ' Runs the parameterless EventArgs constructor before any field is assigned.
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' No setter exists, so after construction the row can't be replaced, only read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As VIEW_Student_MasterRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Since DataRowAction is a flags type, a handler can test with And: an Action of 1
        ''' (Delete) gives (1 And DataRowAction.Delete) = 1, which is non-zero, while (1 And
        ''' DataRowAction.Change) = 0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Studentattendance event data, with the same layout as the class above; only the row type
    ''' differs.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class StudentattendanceRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Typed as StudentattendanceRow, so Row needs no cast from DataRow.
        ''' </summary>
        Private eventRow As StudentattendanceRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As StudentattendanceRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            ' Any integer value of the enum is kept as given; the constructor doesn't check that
            ' it is a defined DataRowAction member.
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As StudentattendanceRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Section_Data event data; because it inherits EventArgs, it can also be used as the type
    ''' argument of EventHandler(Of ...).
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Section_DataRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Section_DataRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' The fields are Private, so this constructor is the only place they are ever written.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As Section_DataRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' If the action is Delete and the row's RowState is Deleted, its current values can no
        ''' longer be read; use the DataRowVersion.Original overload of the indexer instead.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As Section_DataRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Strength_Data event data, holding the row and action supplied by whoever raises the event.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Strength_DataRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Strength_DataRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Both values are kept as passed; MyBase.New comes first, so the EventArgs part is set up
        ''' before them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As Strength_DataRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As Strength_DataRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' After AcceptChanges the reported action is Commit (8); after RejectChanges it is
        ''' Rollback (4).
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Staffattendance event data; handlers get the typed row and the action together.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class StaffattendanceRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As StaffattendanceRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As StaffattendanceRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Row returns the same reference on every call; comparing e.Row Is someRow tells whether
        ''' the event concerns a given row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As StaffattendanceRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Staffpayroll event data with the same read-only pair.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class StaffpayrollRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As StaffpayrollRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' The debugger treats this constructor as non-user code, so stepping into it goes straight
        ''' past the field assignments.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As StaffpayrollRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As StaffpayrollRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Change (2) covers edits to current values; ChangeOriginal (32) and
        ''' ChangeCurrentAndOriginal (64) also exist for changes that touch the original version.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' View_Studentbalance event data.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class View_StudentbalanceRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Holds a View_StudentbalanceRow; that row's Table property leads back to the table it
        ''' belongs to, if it is attached.
        ''' </summary>
        Private eventRow As View_StudentbalanceRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As View_StudentbalanceRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As View_StudentbalanceRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' DataTable1 event data, named after its table exactly as the table is named.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class DataTable1RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DataTable1Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Accepts any DataTable1Row, attached to a table or not; nothing here checks its RowState.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As DataTable1Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As DataTable1Row
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' FeestypeBalance event data.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class FeestypeBalanceRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As FeestypeBalanceRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As FeestypeBalanceRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' The row returned is the live object, so handlers that change its columns are changing
        ''' the data itself.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As FeestypeBalanceRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' AdmissionLedger event data; one instance can be handed to several handlers in turn, and it
    ''' can't change between them.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class AdmissionLedgerRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As AdmissionLedgerRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' The constructor takes the row before the action, in the same parameter order used by
        ''' every args class in this file.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As AdmissionLedgerRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As AdmissionLedgerRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' AdmissionStudent event data.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class AdmissionStudentRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As AdmissionStudentRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As AdmissionStudentRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As AdmissionStudentRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Add (16) is reported when a new row joins a table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Feesbalance event data; its row type FeesbalanceRow is distinct from FeessummaryRow further
    ''' down.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class FeesbalanceRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As FeesbalanceRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As FeesbalanceRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Typed getter: members specific to FeesbalanceRow can be used on e.Row directly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As FeesbalanceRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Master_DaIlyactivities event data, spelled with the same capitals as its delegate.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Master_DaIlyactivitiesRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Master_DaIlyactivitiesRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Keeps the row reference and action exactly as given.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As Master_DaIlyactivitiesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As Master_DaIlyactivitiesRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Master_Studentactivities event data.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Master_StudentactivitiesRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Master_StudentactivitiesRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As Master_StudentactivitiesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As Master_StudentactivitiesRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Nothing (0) is also a valid DataRowAction member, and the constructor stores it like any
        ''' other.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Classattendance event data.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ClassattendanceRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As ClassattendanceRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As ClassattendanceRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' The stored row may already be Deleted or Detached by the time a handler reads it, so
        ''' check RowState before reading current values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As ClassattendanceRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Exammark event data.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ExammarkRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As ExammarkRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Plain field assignment: no copying, no validation, no events.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As ExammarkRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As ExammarkRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' View_Studentmarklist event data.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class View_StudentmarklistRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As View_StudentmarklistRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As View_StudentmarklistRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As View_StudentmarklistRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Action holds only what happened, not which columns changed; to find those, a handler
        ''' must compare row versions itself.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Consolidatefeespending event data.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ConsolidatefeespendingRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As ConsolidatefeespendingRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As ConsolidatefeespendingRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Returns the stored ConsolidatefeespendingRow typed, so no CType is needed in handlers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As ConsolidatefeespendingRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Shortattendance event data.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ShortattendanceRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As ShortattendanceRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' A Nothing row is stored without complaint; handlers that might see one should test e.Row
        ''' IsNot Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As ShortattendanceRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As ShortattendanceRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' View_Studentledgerinfo event data.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class View_StudentledgerinfoRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As View_StudentledgerinfoRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As View_StudentledgerinfoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As View_StudentledgerinfoRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Read-only: handlers can't alter the action seen by handlers that run after them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' BONOFIDE event data.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class BONOFIDERowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As BONOFIDERow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Same two-step construction as every args class in this file: base EventArgs first, then
        ''' row and action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As BONOFIDERow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As BONOFIDERow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' TransferCertificate event data.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TransferCertificateRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TransferCertificateRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As TransferCertificateRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Row refers to the TransferCertificateRow itself; reading it after a Rollback shows the
        ''' restored values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As TransferCertificateRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' DataTable2 event data, separate from the DataTable1 class even though the two are laid out
    ''' alike.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class DataTable2RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DataTable2Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As DataTable2Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As DataTable2Row
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' AttendanceCertificate event data.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class AttendanceCertificateRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As AttendanceCertificateRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As AttendanceCertificateRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As AttendanceCertificateRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' For a Delete action, read the row's columns with DataRowVersion.Original if its RowState
        ''' is Deleted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' View_Summarybalance event data.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class View_SummarybalanceRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As View_SummarybalanceRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores its arguments as given; any checking is left to whoever raises the event.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As View_SummarybalanceRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As View_SummarybalanceRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' CONDUCTCERTIFICATE event data, matching the delegate's capital spelling.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class CONDUCTCERTIFICATERowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As CONDUCTCERTIFICATERow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As CONDUCTCERTIFICATERow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As CONDUCTCERTIFICATERow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Event data for Feessummary rows, the row type extended just below.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class FeessummaryRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As FeessummaryRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As FeessummaryRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' When a handler runs, e.Row is a FeessummaryRow, so the IsXxxNull and SetXxxNull helpers
        ''' below can be called on it directly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As FeessummaryRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class FeessummaryRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Writes Convert.DBNull, the same object as DBNull.Value, into Paid through the DataRow
        ''' indexer. That raises the table's ColumnChanging and ColumnChanged events, and if the
        ''' column disallows nulls ADO.NET throws NoNullAllowedException instead.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPaidNull()
            ' Indexing by the DataColumn object from tableFeessummary avoids looking the column up
            ' by name on each call.
            Me(Me.tableFeessummary.PaidColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' DataRow.IsNull returns True only for DBNull; a stored zero counts as not null, so a zero
        ''' AdjLess and a cleared AdjLess are told apart here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAdjLessNull() As Boolean
            Return Me.IsNull(Me.tableFeessummary.AdjLessColumn)
        End Function
        
        ''' <summary>
        ''' Outside BeginEdit/EndEdit this write is its own edit, so the table also raises
        ''' RowChanging and RowChanged with action Change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAdjLessNull()
            ' An Unchanged row becomes Modified after this write, while an Added row stays Added.
            Me(Me.tableFeessummary.AdjLessColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAdjAddNull() As Boolean
            ' Checks the row's default version, which is the proposed value while an edit is open
            ' and the current value otherwise.
            Return Me.IsNull(Me.tableFeessummary.AdjAddColumn)
        End Function
        
        ''' <summary>
        ''' Clears only the current value: RejectChanges brings back the earlier AdjAdd, while
        ''' AcceptChanges makes DBNull the original value too.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAdjAddNull()
            Me(Me.tableFeessummary.AdjAddColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' After SetBalanceNull, this returns True until some non-null value is written to Balance
        ''' again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBalanceNull() As Boolean
            Return Me.IsNull(Me.tableFeessummary.BalanceColumn)
        End Function
        
        ''' <summary>
        ''' Touches only Balance; Paid, AdjLess and AdjAdd keep whatever values they hold.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBalanceNull()
            Me(Me.tableFeessummary.BalanceColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns the same answer IsNull gives for any other column; nothing here is specific to
        ''' Report beyond the column chosen.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReportNull() As Boolean
            Return Me.IsNull(Me.tableFeessummary.ReportColumn)
        End Function
        
        ''' <summary>
        ''' On a row whose RowState is Deleted, this write throws DeletedRowInaccessibleException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReportNull()
            Me(Me.tableFeessummary.ReportColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
End Class
