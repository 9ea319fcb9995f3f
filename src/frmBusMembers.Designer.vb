<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBusMembers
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
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.CMS_LOADSERVER = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.BTNChangeStatus = New System.Windows.Forms.ToolStripMenuItem()
        Me.BTN_ChangeRoute = New System.Windows.Forms.ToolStripMenuItem()
        Me.BTN_Changefees = New System.Windows.Forms.ToolStripMenuItem()
        Me.BTN_Changedate = New System.Windows.Forms.ToolStripMenuItem()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.TMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.BTN_Newadmission = New System.Windows.Forms.ToolStripMenuItem()
        Me.BTN_Class = New System.Windows.Forms.ToolStripMenuItem()
        Me.BTN_Route = New System.Windows.Forms.ToolStripMenuItem()
        Me.BTN_Bus = New System.Windows.Forms.ToolStripMenuItem()
        Me.BTN_Searchstudent = New System.Windows.Forms.ToolStripMenuItem()
        Me.BTN_Section = New System.Windows.Forms.ToolStripMenuItem()
        Me.LStatus = New System.Windows.Forms.Label()
        Me.BodyPNL = New System.Windows.Forms.Panel()
        Me.DGV = New IxleLin.MyDataGridView()
        Me.SName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AdmissionNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SClass = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Status = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Amount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Balance = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GEdit = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.BodyPNL.SuspendLayout()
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
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BTNChangeStatus, Me.BTN_ChangeRoute, Me.BTN_Changefees, Me.BTN_Changedate})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(178, 92)
        '
        'BTNChangeStatus
        '
        Me.BTNChangeStatus.Name = "BTNChangeStatus"
        Me.BTNChangeStatus.Size = New System.Drawing.Size(177, 22)
        Me.BTNChangeStatus.Text = "Change Stop Status"
        '
        'BTN_ChangeRoute
        '
        Me.BTN_ChangeRoute.Name = "BTN_ChangeRoute"
        Me.BTN_ChangeRoute.Size = New System.Drawing.Size(177, 22)
        Me.BTN_ChangeRoute.Text = "Changeroute"
        '
        'BTN_Changefees
        '
        Me.BTN_Changefees.Name = "BTN_Changefees"
        Me.BTN_Changefees.Size = New System.Drawing.Size(177, 22)
        Me.BTN_Changefees.Text = "Changefees"
        '
        'BTN_Changedate
        '
        Me.BTN_Changedate.Name = "BTN_Changedate"
        Me.BTN_Changedate.Size = New System.Drawing.Size(177, 22)
        Me.BTN_Changedate.Text = "Change date"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.ControlText
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.LStatus)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(806, 31)
        Me.Panel1.TabIndex = 29
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.MenuStrip1)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel2.Location = New System.Drawing.Point(683, 0)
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
        Me.TMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BTN_Newadmission, Me.BTN_Class, Me.BTN_Section, Me.BTN_Route, Me.BTN_Bus, Me.BTN_Searchstudent})
        Me.TMenu.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TMenu.ForeColor = System.Drawing.Color.Green
        Me.TMenu.ImageTransparentColor = System.Drawing.Color.Green
        Me.TMenu.Name = "TMenu"
        Me.TMenu.Size = New System.Drawing.Size(114, 27)
        Me.TMenu.Text = "Student report"
        '
        'BTN_Newadmission
        '
        Me.BTN_Newadmission.BackColor = System.Drawing.Color.Cornsilk
        Me.BTN_Newadmission.ForeColor = System.Drawing.Color.Green
        Me.BTN_Newadmission.Name = "BTN_Newadmission"
        Me.BTN_Newadmission.Size = New System.Drawing.Size(189, 22)
        Me.BTN_Newadmission.Text = "By Newadmission"
        '
        'BTN_Class
        '
        Me.BTN_Class.BackColor = System.Drawing.Color.Cornsilk
        Me.BTN_Class.ForeColor = System.Drawing.Color.Green
        Me.BTN_Class.Name = "BTN_Class"
        Me.BTN_Class.Size = New System.Drawing.Size(189, 22)
        Me.BTN_Class.Text = "By Class"
        '
        'BTN_Route
        '
        Me.BTN_Route.BackColor = System.Drawing.Color.Cornsilk
        Me.BTN_Route.ForeColor = System.Drawing.Color.Green
        Me.BTN_Route.Name = "BTN_Route"
        Me.BTN_Route.Size = New System.Drawing.Size(189, 22)
        Me.BTN_Route.Text = "By Route"
        '
        'BTN_Bus
        '
        Me.BTN_Bus.BackColor = System.Drawing.Color.Cornsilk
        Me.BTN_Bus.ForeColor = System.Drawing.Color.Green
        Me.BTN_Bus.Name = "BTN_Bus"
        Me.BTN_Bus.Size = New System.Drawing.Size(189, 22)
        Me.BTN_Bus.Text = "By Bus"
        '
        'BTN_Searchstudent
        '
        Me.BTN_Searchstudent.BackColor = System.Drawing.Color.Cornsilk
        Me.BTN_Searchstudent.ForeColor = System.Drawing.Color.Green
        Me.BTN_Searchstudent.Name = "BTN_Searchstudent"
        Me.BTN_Searchstudent.Size = New System.Drawing.Size(189, 22)
        Me.BTN_Searchstudent.Text = "By Searchstudent"
        '
        'BTN_Section
        '
        Me.BTN_Section.BackColor = System.Drawing.Color.Cornsilk
        Me.BTN_Section.ForeColor = System.Drawing.Color.Green
        Me.BTN_Section.Name = "BTN_Section"
        Me.BTN_Section.Size = New System.Drawing.Size(189, 22)
        Me.BTN_Section.Text = "By Section"
        '
        'LStatus
        '
        Me.LStatus.BackColor = System.Drawing.Color.Green
        Me.LStatus.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LStatus.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LStatus.ForeColor = System.Drawing.Color.White
        Me.LStatus.Location = New System.Drawing.Point(0, 0)
        Me.LStatus.Name = "LStatus"
        Me.LStatus.Size = New System.Drawing.Size(806, 31)
        Me.LStatus.TabIndex = 0
        Me.LStatus.Text = "Status"
        Me.LStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BodyPNL
        '
        Me.BodyPNL.BackColor = System.Drawing.Color.White
        Me.BodyPNL.Controls.Add(Me.DGV)
        Me.BodyPNL.Controls.Add(Me.Panel4)
        Me.BodyPNL.Controls.Add(Me.Button1)
        Me.BodyPNL.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BodyPNL.Location = New System.Drawing.Point(0, 31)
        Me.BodyPNL.Name = "BodyPNL"
        Me.BodyPNL.Size = New System.Drawing.Size(806, 509)
        Me.BodyPNL.TabIndex = 30
        '
        'DGV
        '
        Me.DGV.AllowUserToAddRows = False
        Me.DGV.AllowUserToDeleteRows = False
        Me.DGV.AllowUserToResizeColumns = False
        Me.DGV.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.LightYellow
        Me.DGV.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DGV.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DGV.BackgroundColor = System.Drawing.Color.LavenderBlush
        Me.DGV.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DGV.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Verdana", 9.75!)
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Brown
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DGV.ColumnHeadersHeight = 33
        Me.DGV.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DGV.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SName, Me.AdmissionNo, Me.SClass, Me.Status, Me.Amount, Me.Balance, Me.GEdit})
        Me.DGV.ContextMenuStrip = Me.ContextMenuStrip1
        Me.DGV.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DGV.GridColor = System.Drawing.Color.SteelBlue
        Me.DGV.Location = New System.Drawing.Point(0, 4)
        Me.DGV.Name = "DGV"
        Me.DGV.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DGV.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.Azure
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Verdana", 9.75!)
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.SteelBlue
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.DGV.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.AutoSizeToAllHeaders
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.LightCyan
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DGV.RowsDefaultCellStyle = DataGridViewCellStyle4
        Me.DGV.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DGV.RowTemplate.Height = 25
        Me.DGV.RowTemplate.ReadOnly = True
        Me.DGV.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV.Size = New System.Drawing.Size(806, 505)
        Me.DGV.TabIndex = 27
        '
        'SName
        '
        Me.SName.FillWeight = 30.0!
        Me.SName.HeaderText = "Name"
        Me.SName.Name = "SName"
        '
        'AdmissionNo
        '
        Me.AdmissionNo.FillWeight = 15.0!
        Me.AdmissionNo.HeaderText = "AdmissionNo"
        Me.AdmissionNo.Name = "AdmissionNo"
        '
        'SClass
        '
        Me.SClass.FillWeight = 15.0!
        Me.SClass.HeaderText = "Class"
        Me.SClass.Name = "SClass"
        '
        'Status
        '
        Me.Status.FillWeight = 15.0!
        Me.Status.HeaderText = "Status"
        Me.Status.Name = "Status"
        '
        'Amount
        '
        Me.Amount.FillWeight = 15.0!
        Me.Amount.HeaderText = "Amount"
        Me.Amount.Name = "Amount"
        '
        'Balance
        '
        Me.Balance.FillWeight = 15.0!
        Me.Balance.HeaderText = "Balance"
        Me.Balance.Name = "Balance"
        '
        'GEdit
        '
        Me.GEdit.ContextMenuStrip = Me.ContextMenuStrip1
        Me.GEdit.FillWeight = 10.0!
        Me.GEdit.HeaderText = "Edit"
        Me.GEdit.Name = "GEdit"
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel4.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel4.Location = New System.Drawing.Point(0, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(806, 4)
        Me.Panel4.TabIndex = 26
        '
        'Button1
        '
        Me.Button1.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Button1.Location = New System.Drawing.Point(14, 454)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 5
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Visible = False
        '
        'frmBusMembers
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(806, 540)
        Me.Controls.Add(Me.BodyPNL)
        Me.Controls.Add(Me.Panel1)
        Me.DoubleBuffered = True
        Me.Name = "frmBusMembers"
        Me.Text = "Members"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.BodyPNL.ResumeLayout(False)
        CType(Me.DGV, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents CMS_LOADSERVER As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents BTNChangeStatus As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BTN_ChangeRoute As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BTN_Changefees As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BTN_Changedate As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents TMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BTN_Newadmission As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BTN_Class As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BTN_Route As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BTN_Bus As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BTN_Searchstudent As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BTN_Section As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LStatus As System.Windows.Forms.Label
    Friend WithEvents BodyPNL As System.Windows.Forms.Panel
    Public WithEvents DGV As IxleLin.MyDataGridView
    Friend WithEvents SName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AdmissionNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SClass As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Status As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Amount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Balance As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GEdit As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
