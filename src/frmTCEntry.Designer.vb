<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTCEntry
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
        Me.components = New System.ComponentModel.Container
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.CMS_LOADSERVER = New System.Windows.Forms.ToolStripMenuItem
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.BTN_Editclass = New System.Windows.Forms.ToolStripMenuItem
        Me.BTN_EditSection = New System.Windows.Forms.ToolStripMenuItem
        Me.BTN_Changefees = New System.Windows.Forms.ToolStripMenuItem
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.TMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.BTN_AddClass = New System.Windows.Forms.ToolStripMenuItem
        Me.BTN_AddByRegister = New System.Windows.Forms.ToolStripMenuItem
        Me.LStatus = New System.Windows.Forms.Label
        Me.DGV = New System.Windows.Forms.DataGridView
        Me.SerialNo = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Admno = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SName = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Fathername = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Gender = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.RegisterNo = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Conduct = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Attendance = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Place = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GEdit = New System.Windows.Forms.DataGridViewButtonColumn
        Me.ContextMenuStrip1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.DGV, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CMS_LOADSERVER
        '
        Me.CMS_LOADSERVER.Name = "CMS_LOADSERVER"
        Me.CMS_LOADSERVER.Size = New System.Drawing.Size(135, 22)
        Me.CMS_LOADSERVER.Text = "Load Server"
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BTN_Editclass, Me.BTN_EditSection, Me.BTN_Changefees})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(146, 70)
        '
        'BTN_Editclass
        '
        Me.BTN_Editclass.Name = "BTN_Editclass"
        Me.BTN_Editclass.Size = New System.Drawing.Size(145, 22)
        Me.BTN_Editclass.Text = "Edit Class"
        '
        'BTN_EditSection
        '
        Me.BTN_EditSection.Name = "BTN_EditSection"
        Me.BTN_EditSection.Size = New System.Drawing.Size(145, 22)
        Me.BTN_EditSection.Text = "Edit Section"
        '
        'BTN_Changefees
        '
        Me.BTN_Changefees.Name = "BTN_Changefees"
        Me.BTN_Changefees.Size = New System.Drawing.Size(145, 22)
        Me.BTN_Changefees.Text = "Change Class"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.ControlText
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.LStatus)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(947, 31)
        Me.Panel1.TabIndex = 29
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.MenuStrip1)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel2.Location = New System.Drawing.Point(824, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(123, 31)
        Me.Panel2.TabIndex = 1
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.Color.White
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
        Me.TMenu.BackColor = System.Drawing.Color.Brown
        Me.TMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BTN_AddClass, Me.BTN_AddByRegister})
        Me.TMenu.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TMenu.ForeColor = System.Drawing.Color.Orange
        Me.TMenu.ImageTransparentColor = System.Drawing.Color.Green
        Me.TMenu.Name = "TMenu"
        Me.TMenu.Size = New System.Drawing.Size(94, 27)
        Me.TMenu.Text = "TC Settings"
        '
        'BTN_AddClass
        '
        Me.BTN_AddClass.BackColor = System.Drawing.Color.Cornsilk
        Me.BTN_AddClass.ForeColor = System.Drawing.Color.Green
        Me.BTN_AddClass.Name = "BTN_AddClass"
        Me.BTN_AddClass.Size = New System.Drawing.Size(175, 22)
        Me.BTN_AddClass.Text = "By add TC"
        '
        'BTN_AddByRegister
        '
        Me.BTN_AddByRegister.BackColor = System.Drawing.Color.Cornsilk
        Me.BTN_AddByRegister.ForeColor = System.Drawing.Color.Green
        Me.BTN_AddByRegister.Name = "BTN_AddByRegister"
        Me.BTN_AddByRegister.Size = New System.Drawing.Size(175, 22)
        Me.BTN_AddByRegister.Text = "By add Register"
        '
        'LStatus
        '
        Me.LStatus.BackColor = System.Drawing.Color.Green
        Me.LStatus.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LStatus.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LStatus.ForeColor = System.Drawing.Color.White
        Me.LStatus.Location = New System.Drawing.Point(0, 0)
        Me.LStatus.Name = "LStatus"
        Me.LStatus.Size = New System.Drawing.Size(947, 31)
        Me.LStatus.TabIndex = 0
        Me.LStatus.Text = "Status"
        Me.LStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DGV
        '
        Me.DGV.AllowUserToAddRows = False
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.PapayaWhip
        Me.DGV.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle5
        Me.DGV.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DGV.BackgroundColor = System.Drawing.Color.PapayaWhip
        Me.DGV.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.Brown
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.DGV.ColumnHeadersHeight = 30
        Me.DGV.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SerialNo, Me.Admno, Me.SName, Me.Fathername, Me.Gender, Me.RegisterNo, Me.Conduct, Me.Attendance, Me.Place, Me.GEdit})
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV.DefaultCellStyle = DataGridViewCellStyle7
        Me.DGV.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DGV.Location = New System.Drawing.Point(0, 31)
        Me.DGV.Name = "DGV"
        Me.DGV.RowHeadersVisible = False
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.PaleGreen
        Me.DGV.RowsDefaultCellStyle = DataGridViewCellStyle8
        Me.DGV.Size = New System.Drawing.Size(947, 509)
        Me.DGV.TabIndex = 30
        '
        'SerialNo
        '
        Me.SerialNo.FillWeight = 25.0!
        Me.SerialNo.HeaderText = "SNo"
        Me.SerialNo.Name = "SerialNo"
        Me.SerialNo.ReadOnly = True
        '
        'Admno
        '
        Me.Admno.FillWeight = 15.0!
        Me.Admno.HeaderText = "Admis_No"
        Me.Admno.Name = "Admno"
        Me.Admno.ReadOnly = True
        '
        'SName
        '
        Me.SName.FillWeight = 30.0!
        Me.SName.HeaderText = "Name"
        Me.SName.Name = "SName"
        Me.SName.ReadOnly = True
        '
        'Fathername
        '
        Me.Fathername.FillWeight = 25.0!
        Me.Fathername.HeaderText = "Father"
        Me.Fathername.Name = "Fathername"
        Me.Fathername.ReadOnly = True
        '
        'Gender
        '
        Me.Gender.FillWeight = 15.0!
        Me.Gender.HeaderText = "Gender"
        Me.Gender.Name = "Gender"
        Me.Gender.ReadOnly = True
        '
        'RegisterNo
        '
        Me.RegisterNo.FillWeight = 20.0!
        Me.RegisterNo.HeaderText = "RegisterNo"
        Me.RegisterNo.Name = "RegisterNo"
        '
        'Conduct
        '
        Me.Conduct.FillWeight = 20.0!
        Me.Conduct.HeaderText = "Conduct"
        Me.Conduct.Name = "Conduct"
        '
        'Attendance
        '
        Me.Attendance.FillWeight = 15.0!
        Me.Attendance.HeaderText = "Attend"
        Me.Attendance.Name = "Attendance"
        '
        'Place
        '
        Me.Place.FillWeight = 20.0!
        Me.Place.HeaderText = "Place"
        Me.Place.Name = "Place"
        Me.Place.ReadOnly = True
        '
        'GEdit
        '
        Me.GEdit.FillWeight = 10.0!
        Me.GEdit.HeaderText = "Edit"
        Me.GEdit.Name = "GEdit"
        Me.GEdit.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GEdit.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'frmTCEntry
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(947, 540)
        Me.Controls.Add(Me.DGV)
        Me.Controls.Add(Me.Panel1)
        Me.DoubleBuffered = True
        Me.Name = "frmTCEntry"
        Me.Text = "Members"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.DGV, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents CMS_LOADSERVER As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents BTN_Editclass As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BTN_EditSection As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BTN_Changefees As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents TMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BTN_AddClass As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LStatus As System.Windows.Forms.Label
    Friend WithEvents BTN_AddByRegister As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DGV As System.Windows.Forms.DataGridView
    Friend WithEvents SerialNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Admno As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Fathername As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Gender As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RegisterNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Conduct As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Attendance As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Place As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GEdit As System.Windows.Forms.DataGridViewButtonColumn
End Class
