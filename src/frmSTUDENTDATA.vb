' Declares the designer-managed half of a student data form. The constructor builds the controls
' through InitializeComponent, and Dispose releases the component container before the base form
' cleans up. Six public fields hold state that other code can set or read, and the Friend
' WithEvents fields hold the labels, text boxes, check boxes and link labels that the form's event
' handlers reach by name.
Imports System.Data.Sql
Imports System.Data.SqlClient
Imports System.Runtime.InteropServices
Imports CarlosAg.ExcelXmlWriter
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmSTUDENTDATA
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Public state fields start at an empty string, False or 0, so reading one before anything
    ''' assigns it gives those defaults rather than Nothing.
    ''' </summary>
    Public Mode As String = ""
    Public Typeofdata As String = ""
    Public ClassChanged As Boolean = False
    Public oldclass As Integer = 0
    Public Transaction_Affected As Boolean = False
    Public id As Integer = 0

    ''' <summary>
    ''' InitializeComponent must run first, because the control fields stay Nothing until it creates
    ''' them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base Dispose run even if disposing the container throws.
        Try
            ' Container cleanup happens only when disposing is True, meaning an explicit Dispose
            ' call rather than finalization, and only when the container exists.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Passing disposing through lets the base form apply the same
            ' explicit-versus-finalizer distinction to its own resources.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handler methods bind to these controls with Handles clauses, and Friend
    ''' access lets other code in the same assembly read or set them directly.
    ''' </summary>
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents GraduateTxt As System.Windows.Forms.TextBox
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Marksinfotxt As System.Windows.Forms.TextBox
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Coursedetails1txt As System.Windows.Forms.TextBox
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Course1txt As System.Windows.Forms.TextBox
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents SerialNO As System.Windows.Forms.Label
    Friend WithEvents LClass As System.Windows.Forms.Label
    Friend WithEvents LID As System.Windows.Forms.Label
    Friend WithEvents Studytxt As System.Windows.Forms.TextBox
    Friend WithEvents BTNCancel As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel9 As System.Windows.Forms.LinkLabel
    Friend WithEvents BTNOk As System.Windows.Forms.LinkLabel
    Friend WithEvents LSection As System.Windows.Forms.Label
    Friend WithEvents Accademicyeartxt As System.Windows.Forms.Label
    Friend WithEvents LinkLabel7 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel5 As System.Windows.Forms.LinkLabel
    Friend WithEvents TCChk As System.Windows.Forms.CheckBox
    Friend WithEvents BCertificatechk As System.Windows.Forms.CheckBox
    Friend WithEvents CCertificatechk As System.Windows.Forms.CheckBox
    Friend WithEvents Marksheetchk As System.Windows.Forms.CheckBox
    Friend WithEvents Citytxt As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Othertransporttxt As System.Windows.Forms.TextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Identity2Markstxt As System.Windows.Forms.TextBox
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Generaltxt As System.Windows.Forms.TextBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel6 As System.Windows.Forms.LinkLabel
    Friend WithEvents Registernotxt As System.Windows.Forms.TextBox
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Vocationaltxt As System.Windows.Forms.TextBox
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents TMRCodeNotxt As System.Windows.Forms.TextBox
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents CertificateNotxt As System.Windows.Forms.TextBox
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents EMIStxt As System.Windows.Forms.TextBox
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents aadhartxt As System.Windows.Forms.TextBox
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Incometxt As System.Windows.Forms.TextBox
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents LQuota As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label

End Class
