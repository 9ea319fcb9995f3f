' Designer-generated partial Windows Forms class for a cash receipt screen. Its constructor runs
' InitializeComponent, and its Dispose override releases the designer's component container before
' calling the base Dispose. It declares WithEvents panels, a Label named BTNSearch, and
' DataGridView text and checkbox columns, plus private form-level state fields.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmCASHRECEIPT
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The constructor's only step is InitializeComponent, so any extra setup belongs after that
    ''' call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is released only on explicit disposal, and the Nothing check covers a form
        ' that never created one.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Base disposal runs whether or not disposing is True.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses bind to these controls' events.
    ''' </summary>
    Friend WithEvents Panel36 As System.Windows.Forms.Panel
    Friend WithEvents Panel38 As System.Windows.Forms.Panel
    Friend WithEvents Panel20 As System.Windows.Forms.Panel
    Friend WithEvents Panel39 As System.Windows.Forms.Panel
    ''' <summary>
    ''' BTNSearch is a Label, so any search action would come from its Click event.
    ''' </summary>
    Friend WithEvents BTNSearch As System.Windows.Forms.Label
    Friend WithEvents Panel29 As System.Windows.Forms.Panel
    Friend WithEvents Panel40 As System.Windows.Forms.Panel
    Friend WithEvents Particular As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Description As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Amount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Paid As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Balance As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Receipt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Currentbalance As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' This is the grid's only checkbox column; the others hold text.
    ''' </summary>
    Friend WithEvents Chkselect As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Panel46 As System.Windows.Forms.Panel
    Friend WithEvents Panel47 As System.Windows.Forms.Panel
    Friend WithEvents Panel30 As System.Windows.Forms.Panel
    Friend WithEvents Panel41 As System.Windows.Forms.Panel

    ''' <summary>
    ''' Dim at class level makes these Private per-instance fields shared by the form's methods.
    ''' </summary>
    Dim ModeList As New ArrayList
    Dim List As New ArrayList
    Dim ChkSelectVisible As Boolean = False
    Dim ChkReceiptVisible As Boolean = False
    Dim Action As String = ""
    ''' <summary>
    ''' With no initializer, DateValue starts as DateTime.MinValue.
    ''' </summary>
    Dim DateValue As DateTime
    Dim AdvanceAmount As Decimal = 0D
    Dim Mode As String = ""
End Class
