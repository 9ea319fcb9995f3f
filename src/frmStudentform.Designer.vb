<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmStudentform
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.TMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.BTN_Student = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Bydiscountlist = New System.Windows.Forms.ToolStripMenuItem()
        Me.newadmissioninfo = New System.Windows.Forms.ToolStripMenuItem()
        Me.BTN_Newadmission = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClasswiseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BTN_ByAdmission = New System.Windows.Forms.ToolStripMenuItem()
        Me.BTN_AdmissionFeesreceipt = New System.Windows.Forms.ToolStripMenuItem()
        Me.AllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FeeswiseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BTN_AdmissionStrength = New System.Windows.Forms.ToolStripMenuItem()
        Me.BTN_AbsentiesDe = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ByStrengthToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BTN_TCIssued = New System.Windows.Forms.ToolStripMenuItem()
        Me.ByCommunityToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ByCoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BTNCommunityBG = New System.Windows.Forms.ToolStripMenuItem()
        Me.ByCommunitylistToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClassMarkListToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BTNGradeList = New System.Windows.Forms.ToolStripMenuItem()
        Me.Classmarklistwithgrade = New System.Windows.Forms.ToolStripMenuItem()
        Me.StudentMarkListToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ByTransportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ByContactToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ByCertificateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ByBonofideToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ConductCertificateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AttendanceCertificateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ByGenerallistToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ByStudentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BySerialNoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ByRegisterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BY_SSLC_Custom = New System.Windows.Forms.ToolStripMenuItem()
        Me.ByStudentToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.BySettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ByTCHSCToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.LStatus = New System.Windows.Forms.Label()
        Me.CrystalReportViewer1 = New CrystalDecisions.Windows.Forms.CrystalReportViewer()
        Me.BTN_Student_With_Photo = New System.Windows.Forms.ToolStripMenuItem()
        Me.BTN_Student_Without_Photo = New System.Windows.Forms.ToolStripMenuItem()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.ControlText
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.LStatus)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(927, 31)
        Me.Panel1.TabIndex = 3
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.MenuStrip1)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel2.Location = New System.Drawing.Point(804, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(123, 31)
        Me.Panel2.TabIndex = 1
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.Color.Brown
        Me.MenuStrip1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TMenu})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(123, 31)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "Studentreport"
        '
        'TMenu
        '
        Me.TMenu.BackColor = System.Drawing.Color.Orange
        Me.TMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BTN_Student, Me.ToolStripMenuItem7, Me.Bydiscountlist, Me.newadmissioninfo, Me.BTN_ByAdmission, Me.BTN_AdmissionFeesreceipt, Me.BTN_AdmissionStrength, Me.BTN_AbsentiesDe, Me.ToolStripMenuItem5, Me.ByStrengthToolStripMenuItem, Me.BTN_TCIssued, Me.ByCommunityToolStripMenuItem, Me.ToolStripMenuItem6, Me.ByTransportToolStripMenuItem, Me.ByContactToolStripMenuItem, Me.ByCertificateToolStripMenuItem, Me.ByGenerallistToolStripMenuItem, Me.ToolStripMenuItem1, Me.ByTCHSCToolStripMenuItem})
        Me.TMenu.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TMenu.ForeColor = System.Drawing.Color.Green
        Me.TMenu.ImageTransparentColor = System.Drawing.Color.Green
        Me.TMenu.Name = "TMenu"
        Me.TMenu.Size = New System.Drawing.Size(114, 27)
        Me.TMenu.Text = "Student report"
        '
        'BTN_Student
        '
        Me.BTN_Student.BackColor = System.Drawing.Color.Cornsilk
        Me.BTN_Student.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BTN_Student_With_Photo, Me.BTN_Student_Without_Photo})
        Me.BTN_Student.ForeColor = System.Drawing.Color.Green
        Me.BTN_Student.Name = "BTN_Student"
        Me.BTN_Student.Size = New System.Drawing.Size(245, 22)
        Me.BTN_Student.Text = "By Student"
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.BackColor = System.Drawing.Color.Cornsilk
        Me.ToolStripMenuItem7.ForeColor = System.Drawing.Color.Green
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(245, 22)
        Me.ToolStripMenuItem7.Text = "By Section"
        '
        'Bydiscountlist
        '
        Me.Bydiscountlist.BackColor = System.Drawing.Color.Cornsilk
        Me.Bydiscountlist.ForeColor = System.Drawing.Color.Green
        Me.Bydiscountlist.Name = "Bydiscountlist"
        Me.Bydiscountlist.Size = New System.Drawing.Size(245, 22)
        Me.Bydiscountlist.Text = "By Discount List"
        '
        'newadmissioninfo
        '
        Me.newadmissioninfo.BackColor = System.Drawing.Color.Cornsilk
        Me.newadmissioninfo.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BTN_Newadmission, Me.ClasswiseToolStripMenuItem})
        Me.newadmissioninfo.ForeColor = System.Drawing.Color.Green
        Me.newadmissioninfo.Name = "newadmissioninfo"
        Me.newadmissioninfo.Size = New System.Drawing.Size(245, 22)
        Me.newadmissioninfo.Text = "By New Admission"
        '
        'BTN_Newadmission
        '
        Me.BTN_Newadmission.Name = "BTN_Newadmission"
        Me.BTN_Newadmission.Size = New System.Drawing.Size(140, 22)
        Me.BTN_Newadmission.Text = "All Details"
        '
        'ClasswiseToolStripMenuItem
        '
        Me.ClasswiseToolStripMenuItem.Name = "ClasswiseToolStripMenuItem"
        Me.ClasswiseToolStripMenuItem.Size = New System.Drawing.Size(140, 22)
        Me.ClasswiseToolStripMenuItem.Text = "Classwise"
        '
        'BTN_ByAdmission
        '
        Me.BTN_ByAdmission.BackColor = System.Drawing.Color.Cornsilk
        Me.BTN_ByAdmission.ForeColor = System.Drawing.Color.Green
        Me.BTN_ByAdmission.Name = "BTN_ByAdmission"
        Me.BTN_ByAdmission.Size = New System.Drawing.Size(245, 22)
        Me.BTN_ByAdmission.Text = "By Admission Date"
        '
        'BTN_AdmissionFeesreceipt
        '
        Me.BTN_AdmissionFeesreceipt.BackColor = System.Drawing.Color.Cornsilk
        Me.BTN_AdmissionFeesreceipt.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AllToolStripMenuItem, Me.FeeswiseToolStripMenuItem})
        Me.BTN_AdmissionFeesreceipt.ForeColor = System.Drawing.Color.Green
        Me.BTN_AdmissionFeesreceipt.Name = "BTN_AdmissionFeesreceipt"
        Me.BTN_AdmissionFeesreceipt.Size = New System.Drawing.Size(245, 22)
        Me.BTN_AdmissionFeesreceipt.Text = "By Admission (W) Receipt"
        '
        'AllToolStripMenuItem
        '
        Me.AllToolStripMenuItem.Name = "AllToolStripMenuItem"
        Me.AllToolStripMenuItem.Size = New System.Drawing.Size(135, 22)
        Me.AllToolStripMenuItem.Text = "All"
        '
        'FeeswiseToolStripMenuItem
        '
        Me.FeeswiseToolStripMenuItem.Name = "FeeswiseToolStripMenuItem"
        Me.FeeswiseToolStripMenuItem.Size = New System.Drawing.Size(135, 22)
        Me.FeeswiseToolStripMenuItem.Text = "Feeswise"
        '
        'BTN_AdmissionStrength
        '
        Me.BTN_AdmissionStrength.BackColor = System.Drawing.Color.Cornsilk
        Me.BTN_AdmissionStrength.ForeColor = System.Drawing.Color.Green
        Me.BTN_AdmissionStrength.Name = "BTN_AdmissionStrength"
        Me.BTN_AdmissionStrength.Size = New System.Drawing.Size(245, 22)
        Me.BTN_AdmissionStrength.Text = "By Admission (W) Strength"
        '
        'BTN_AbsentiesDe
        '
        Me.BTN_AbsentiesDe.BackColor = System.Drawing.Color.Cornsilk
        Me.BTN_AbsentiesDe.ForeColor = System.Drawing.Color.Green
        Me.BTN_AbsentiesDe.Name = "BTN_AbsentiesDe"
        Me.BTN_AbsentiesDe.Size = New System.Drawing.Size(245, 22)
        Me.BTN_AbsentiesDe.Text = "By Absenties Detail"
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.BackColor = System.Drawing.Color.Cornsilk
        Me.ToolStripMenuItem5.ForeColor = System.Drawing.Color.Green
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(245, 22)
        Me.ToolStripMenuItem5.Text = "By Birthday Detail"
        '
        'ByStrengthToolStripMenuItem
        '
        Me.ByStrengthToolStripMenuItem.BackColor = System.Drawing.Color.Cornsilk
        Me.ByStrengthToolStripMenuItem.ForeColor = System.Drawing.Color.Green
        Me.ByStrengthToolStripMenuItem.Name = "ByStrengthToolStripMenuItem"
        Me.ByStrengthToolStripMenuItem.Size = New System.Drawing.Size(245, 22)
        Me.ByStrengthToolStripMenuItem.Text = "By Strength"
        '
        'BTN_TCIssued
        '
        Me.BTN_TCIssued.BackColor = System.Drawing.Color.Cornsilk
        Me.BTN_TCIssued.ForeColor = System.Drawing.Color.Green
        Me.BTN_TCIssued.Name = "BTN_TCIssued"
        Me.BTN_TCIssued.Size = New System.Drawing.Size(245, 22)
        Me.BTN_TCIssued.Text = "By TCIssued"
        '
        'ByCommunityToolStripMenuItem
        '
        Me.ByCommunityToolStripMenuItem.BackColor = System.Drawing.Color.Cornsilk
        Me.ByCommunityToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ByCoToolStripMenuItem, Me.BTNCommunityBG, Me.ByCommunitylistToolStripMenuItem})
        Me.ByCommunityToolStripMenuItem.ForeColor = System.Drawing.Color.Green
        Me.ByCommunityToolStripMenuItem.Name = "ByCommunityToolStripMenuItem"
        Me.ByCommunityToolStripMenuItem.Size = New System.Drawing.Size(245, 22)
        Me.ByCommunityToolStripMenuItem.Text = "By Community"
        '
        'ByCoToolStripMenuItem
        '
        Me.ByCoToolStripMenuItem.Name = "ByCoToolStripMenuItem"
        Me.ByCoToolStripMenuItem.Size = New System.Drawing.Size(222, 22)
        Me.ByCoToolStripMenuItem.Text = "By Community"
        '
        'BTNCommunityBG
        '
        Me.BTNCommunityBG.Name = "BTNCommunityBG"
        Me.BTNCommunityBG.Size = New System.Drawing.Size(222, 22)
        Me.BTNCommunityBG.Text = "By Community Boy/Girl"
        '
        'ByCommunitylistToolStripMenuItem
        '
        Me.ByCommunitylistToolStripMenuItem.Name = "ByCommunitylistToolStripMenuItem"
        Me.ByCommunitylistToolStripMenuItem.Size = New System.Drawing.Size(222, 22)
        Me.ByCommunitylistToolStripMenuItem.Text = "By Communitylist"
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.BackColor = System.Drawing.Color.Cornsilk
        Me.ToolStripMenuItem6.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ClassMarkListToolStripMenuItem, Me.BTNGradeList, Me.Classmarklistwithgrade, Me.StudentMarkListToolStripMenuItem})
        Me.ToolStripMenuItem6.ForeColor = System.Drawing.Color.Green
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(245, 22)
        Me.ToolStripMenuItem6.Text = "By Exams"
        '
        'ClassMarkListToolStripMenuItem
        '
        Me.ClassMarkListToolStripMenuItem.Name = "ClassMarkListToolStripMenuItem"
        Me.ClassMarkListToolStripMenuItem.Size = New System.Drawing.Size(212, 22)
        Me.ClassMarkListToolStripMenuItem.Text = "Class MarkList"
        '
        'BTNGradeList
        '
        Me.BTNGradeList.Name = "BTNGradeList"
        Me.BTNGradeList.Size = New System.Drawing.Size(212, 22)
        Me.BTNGradeList.Text = "Class Grade List"
        '
        'Classmarklistwithgrade
        '
        Me.Classmarklistwithgrade.Name = "Classmarklistwithgrade"
        Me.Classmarklistwithgrade.Size = New System.Drawing.Size(212, 22)
        Me.Classmarklistwithgrade.Text = "Class MarkList Grade"
        '
        'StudentMarkListToolStripMenuItem
        '
        Me.StudentMarkListToolStripMenuItem.Name = "StudentMarkListToolStripMenuItem"
        Me.StudentMarkListToolStripMenuItem.Size = New System.Drawing.Size(212, 22)
        Me.StudentMarkListToolStripMenuItem.Text = "Student MarkList"
        '
        'ByTransportToolStripMenuItem
        '
        Me.ByTransportToolStripMenuItem.BackColor = System.Drawing.Color.Cornsilk
        Me.ByTransportToolStripMenuItem.ForeColor = System.Drawing.Color.Green
        Me.ByTransportToolStripMenuItem.Name = "ByTransportToolStripMenuItem"
        Me.ByTransportToolStripMenuItem.Size = New System.Drawing.Size(245, 22)
        Me.ByTransportToolStripMenuItem.Text = "By Transport"
        '
        'ByContactToolStripMenuItem
        '
        Me.ByContactToolStripMenuItem.BackColor = System.Drawing.Color.Cornsilk
        Me.ByContactToolStripMenuItem.ForeColor = System.Drawing.Color.Green
        Me.ByContactToolStripMenuItem.Name = "ByContactToolStripMenuItem"
        Me.ByContactToolStripMenuItem.Size = New System.Drawing.Size(245, 22)
        Me.ByContactToolStripMenuItem.Text = "By Attendance Report"
        '
        'ByCertificateToolStripMenuItem
        '
        Me.ByCertificateToolStripMenuItem.BackColor = System.Drawing.Color.Cornsilk
        Me.ByCertificateToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ByBonofideToolStripMenuItem, Me.ConductCertificateToolStripMenuItem, Me.AttendanceCertificateToolStripMenuItem})
        Me.ByCertificateToolStripMenuItem.ForeColor = System.Drawing.Color.Green
        Me.ByCertificateToolStripMenuItem.Name = "ByCertificateToolStripMenuItem"
        Me.ByCertificateToolStripMenuItem.Size = New System.Drawing.Size(245, 22)
        Me.ByCertificateToolStripMenuItem.Text = "By Certificate"
        '
        'ByBonofideToolStripMenuItem
        '
        Me.ByBonofideToolStripMenuItem.BackColor = System.Drawing.Color.Cornsilk
        Me.ByBonofideToolStripMenuItem.ForeColor = System.Drawing.Color.Black
        Me.ByBonofideToolStripMenuItem.Name = "ByBonofideToolStripMenuItem"
        Me.ByBonofideToolStripMenuItem.Size = New System.Drawing.Size(222, 22)
        Me.ByBonofideToolStripMenuItem.Text = "Bonofide"
        '
        'ConductCertificateToolStripMenuItem
        '
        Me.ConductCertificateToolStripMenuItem.Name = "ConductCertificateToolStripMenuItem"
        Me.ConductCertificateToolStripMenuItem.Size = New System.Drawing.Size(222, 22)
        Me.ConductCertificateToolStripMenuItem.Text = "Conduct Certificate"
        '
        'AttendanceCertificateToolStripMenuItem
        '
        Me.AttendanceCertificateToolStripMenuItem.Name = "AttendanceCertificateToolStripMenuItem"
        Me.AttendanceCertificateToolStripMenuItem.Size = New System.Drawing.Size(222, 22)
        Me.AttendanceCertificateToolStripMenuItem.Text = "Attendance Certificate"
        '
        'ByGenerallistToolStripMenuItem
        '
        Me.ByGenerallistToolStripMenuItem.BackColor = System.Drawing.Color.Cornsilk
        Me.ByGenerallistToolStripMenuItem.ForeColor = System.Drawing.Color.Green
        Me.ByGenerallistToolStripMenuItem.Name = "ByGenerallistToolStripMenuItem"
        Me.ByGenerallistToolStripMenuItem.Size = New System.Drawing.Size(245, 22)
        Me.ByGenerallistToolStripMenuItem.Text = "By Generallist"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.BackColor = System.Drawing.Color.Cornsilk
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ByStudentToolStripMenuItem, Me.BySerialNoToolStripMenuItem, Me.ByRegisterToolStripMenuItem, Me.BY_SSLC_Custom})
        Me.ToolStripMenuItem1.ForeColor = System.Drawing.Color.Green
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(245, 22)
        Me.ToolStripMenuItem1.Text = "By T.C (SSLC)"
        '
        'ByStudentToolStripMenuItem
        '
        Me.ByStudentToolStripMenuItem.Name = "ByStudentToolStripMenuItem"
        Me.ByStudentToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.ByStudentToolStripMenuItem.Text = "By Student"
        '
        'BySerialNoToolStripMenuItem
        '
        Me.BySerialNoToolStripMenuItem.Name = "BySerialNoToolStripMenuItem"
        Me.BySerialNoToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.BySerialNoToolStripMenuItem.Text = "By SerialNo"
        '
        'ByRegisterToolStripMenuItem
        '
        Me.ByRegisterToolStripMenuItem.Name = "ByRegisterToolStripMenuItem"
        Me.ByRegisterToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.ByRegisterToolStripMenuItem.Text = "By Register"
        '
        'BY_SSLC_Custom
        '
        Me.BY_SSLC_Custom.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ByStudentToolStripMenuItem1, Me.BySettingsToolStripMenuItem})
        Me.BY_SSLC_Custom.Name = "BY_SSLC_Custom"
        Me.BY_SSLC_Custom.Size = New System.Drawing.Size(167, 22)
        Me.BY_SSLC_Custom.Text = "SSLC_Custom"
        '
        'ByStudentToolStripMenuItem1
        '
        Me.ByStudentToolStripMenuItem1.Name = "ByStudentToolStripMenuItem1"
        Me.ByStudentToolStripMenuItem1.Size = New System.Drawing.Size(147, 22)
        Me.ByStudentToolStripMenuItem1.Text = "By Student"
        '
        'BySettingsToolStripMenuItem
        '
        Me.BySettingsToolStripMenuItem.Name = "BySettingsToolStripMenuItem"
        Me.BySettingsToolStripMenuItem.Size = New System.Drawing.Size(147, 22)
        Me.BySettingsToolStripMenuItem.Text = "By Settings"
        '
        'ByTCHSCToolStripMenuItem
        '
        Me.ByTCHSCToolStripMenuItem.BackColor = System.Drawing.Color.Cornsilk
        Me.ByTCHSCToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem2, Me.ToolStripMenuItem3, Me.ToolStripMenuItem4})
        Me.ByTCHSCToolStripMenuItem.ForeColor = System.Drawing.Color.Green
        Me.ByTCHSCToolStripMenuItem.Name = "ByTCHSCToolStripMenuItem"
        Me.ByTCHSCToolStripMenuItem.Size = New System.Drawing.Size(245, 22)
        Me.ByTCHSCToolStripMenuItem.Text = "By T.C (HSC)"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(153, 22)
        Me.ToolStripMenuItem2.Text = "By Student"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(153, 22)
        Me.ToolStripMenuItem3.Text = "By Serial No"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(153, 22)
        Me.ToolStripMenuItem4.Text = "By Register"
        '
        'LStatus
        '
        Me.LStatus.BackColor = System.Drawing.Color.Green
        Me.LStatus.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LStatus.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LStatus.ForeColor = System.Drawing.Color.White
        Me.LStatus.Location = New System.Drawing.Point(0, 0)
        Me.LStatus.Name = "LStatus"
        Me.LStatus.Size = New System.Drawing.Size(927, 31)
        Me.LStatus.TabIndex = 0
        Me.LStatus.Text = "Status"
        Me.LStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CrystalReportViewer1
        '
        Me.CrystalReportViewer1.ActiveViewIndex = -1
        Me.CrystalReportViewer1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CrystalReportViewer1.DisplayGroupTree = False
        Me.CrystalReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CrystalReportViewer1.Location = New System.Drawing.Point(0, 31)
        Me.CrystalReportViewer1.Name = "CrystalReportViewer1"
        Me.CrystalReportViewer1.SelectionFormula = ""
        Me.CrystalReportViewer1.Size = New System.Drawing.Size(927, 371)
        Me.CrystalReportViewer1.TabIndex = 4
        Me.CrystalReportViewer1.ViewTimeSelectionFormula = ""
        '
        'BTN_Student_With_Photo
        '
        Me.BTN_Student_With_Photo.Name = "BTN_Student_With_Photo"
        Me.BTN_Student_With_Photo.Size = New System.Drawing.Size(165, 22)
        Me.BTN_Student_With_Photo.Text = "With Photo"
        '
        'BTN_Student_Without_Photo
        '
        Me.BTN_Student_Without_Photo.Name = "BTN_Student_Without_Photo"
        Me.BTN_Student_Without_Photo.Size = New System.Drawing.Size(165, 22)
        Me.BTN_Student_Without_Photo.Text = "Without Photo"
        '
        'frmStudentform
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(927, 402)
        Me.Controls.Add(Me.CrystalReportViewer1)
        Me.Controls.Add(Me.Panel1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "frmStudentform"
        Me.Text = "Form2"
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents LStatus As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents TMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BTN_Student As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Bydiscountlist As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ByStrengthToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ByCommunityToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ByTransportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ByContactToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ByCertificateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ByGenerallistToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CrystalReportViewer1 As CrystalDecisions.Windows.Forms.CrystalReportViewer
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ByTCHSCToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BTN_ByAdmission As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BTN_AdmissionFeesreceipt As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ByStudentToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BySerialNoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ByRegisterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents newadmissioninfo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BTN_AdmissionStrength As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BY_SSLC_Custom As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ByStudentToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BySettingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ConductCertificateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AttendanceCertificateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ByBonofideToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AllToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FeeswiseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BTN_AbsentiesDe As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BTN_TCIssued As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BTN_Newadmission As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ClasswiseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ClassMarkListToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StudentMarkListToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ByCoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ByCommunitylistToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Classmarklistwithgrade As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BTNGradeList As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BTNCommunityBG As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BTN_Student_With_Photo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BTN_Student_Without_Photo As System.Windows.Forms.ToolStripMenuItem


End Class
