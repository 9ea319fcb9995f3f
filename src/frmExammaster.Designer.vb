<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmExammaster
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
        Me.CMS_LOADSERVER = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.BTN_Editclass = New System.Windows.Forms.ToolStripMenuItem()
        Me.BTN_EditSection = New System.Windows.Forms.ToolStripMenuItem()
        Me.BTN_Changefees = New System.Windows.Forms.ToolStripMenuItem()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.LExamname = New System.Windows.Forms.Label()
        Me.LSection = New System.Windows.Forms.Label()
        Me.LClass = New System.Windows.Forms.Label()
        Me.LFinancialYear = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.TMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.BTN_AddExam = New System.Windows.Forms.ToolStripMenuItem()
        Me.BTNSubject = New System.Windows.Forms.ToolStripMenuItem()
        Me.BTN_addSubject = New System.Windows.Forms.ToolStripMenuItem()
        Me.BTNaddMark = New System.Windows.Forms.ToolStripMenuItem()
        Me.BTN_addClassSubject = New System.Windows.Forms.ToolStripMenuItem()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.GPnl = New System.Windows.Forms.Panel()
        Me.BodyPNL = New System.Windows.Forms.Panel()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.BodyPNL.SuspendLayout()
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
        Me.Panel1.BackColor = System.Drawing.Color.Green
        Me.Panel1.Controls.Add(Me.LExamname)
        Me.Panel1.Controls.Add(Me.LSection)
        Me.Panel1.Controls.Add(Me.LClass)
        Me.Panel1.Controls.Add(Me.LFinancialYear)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(806, 31)
        Me.Panel1.TabIndex = 29
        '
        'LExamname
        '
        Me.LExamname.BackColor = System.Drawing.Color.Coral
        Me.LExamname.Dock = System.Windows.Forms.DockStyle.Left
        Me.LExamname.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LExamname.ForeColor = System.Drawing.Color.White
        Me.LExamname.Location = New System.Drawing.Point(447, 0)
        Me.LExamname.Name = "LExamname"
        Me.LExamname.Size = New System.Drawing.Size(150, 31)
        Me.LExamname.TabIndex = 6
        Me.LExamname.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LSection
        '
        Me.LSection.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.LSection.Dock = System.Windows.Forms.DockStyle.Left
        Me.LSection.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LSection.ForeColor = System.Drawing.Color.White
        Me.LSection.Location = New System.Drawing.Point(316, 0)
        Me.LSection.Name = "LSection"
        Me.LSection.Size = New System.Drawing.Size(131, 31)
        Me.LSection.TabIndex = 5
        Me.LSection.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LClass
        '
        Me.LClass.BackColor = System.Drawing.Color.YellowGreen
        Me.LClass.Dock = System.Windows.Forms.DockStyle.Left
        Me.LClass.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LClass.ForeColor = System.Drawing.Color.White
        Me.LClass.Location = New System.Drawing.Point(163, 0)
        Me.LClass.Name = "LClass"
        Me.LClass.Size = New System.Drawing.Size(153, 31)
        Me.LClass.TabIndex = 3
        Me.LClass.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LFinancialYear
        '
        Me.LFinancialYear.BackColor = System.Drawing.Color.OrangeRed
        Me.LFinancialYear.Dock = System.Windows.Forms.DockStyle.Left
        Me.LFinancialYear.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LFinancialYear.ForeColor = System.Drawing.Color.White
        Me.LFinancialYear.Location = New System.Drawing.Point(0, 0)
        Me.LFinancialYear.Name = "LFinancialYear"
        Me.LFinancialYear.Size = New System.Drawing.Size(163, 31)
        Me.LFinancialYear.TabIndex = 2
        Me.LFinancialYear.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        Me.TMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BTN_AddExam, Me.BTNSubject, Me.BTN_addSubject, Me.BTNaddMark, Me.BTN_addClassSubject})
        Me.TMenu.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TMenu.ForeColor = System.Drawing.Color.Orange
        Me.TMenu.ImageTransparentColor = System.Drawing.Color.Green
        Me.TMenu.Name = "TMenu"
        Me.TMenu.Size = New System.Drawing.Size(112, 27)
        Me.TMenu.Text = "Exam Settings"
        '
        'BTN_AddExam
        '
        Me.BTN_AddExam.BackColor = System.Drawing.Color.Cornsilk
        Me.BTN_AddExam.ForeColor = System.Drawing.Color.Green
        Me.BTN_AddExam.Name = "BTN_AddExam"
        Me.BTN_AddExam.Size = New System.Drawing.Size(190, 22)
        Me.BTN_AddExam.Text = "add Exam"
        '
        'BTNSubject
        '
        Me.BTNSubject.BackColor = System.Drawing.Color.Cornsilk
        Me.BTNSubject.ForeColor = System.Drawing.Color.Green
        Me.BTNSubject.Name = "BTNSubject"
        Me.BTNSubject.Size = New System.Drawing.Size(190, 22)
        Me.BTNSubject.Text = "show Subject"
        '
        'BTN_addSubject
        '
        Me.BTN_addSubject.BackColor = System.Drawing.Color.Cornsilk
        Me.BTN_addSubject.ForeColor = System.Drawing.Color.Green
        Me.BTN_addSubject.Name = "BTN_addSubject"
        Me.BTN_addSubject.Size = New System.Drawing.Size(190, 22)
        Me.BTN_addSubject.Text = "add Subject"
        '
        'BTNaddMark
        '
        Me.BTNaddMark.BackColor = System.Drawing.Color.Cornsilk
        Me.BTNaddMark.ForeColor = System.Drawing.Color.Green
        Me.BTNaddMark.Name = "BTNaddMark"
        Me.BTNaddMark.Size = New System.Drawing.Size(190, 22)
        Me.BTNaddMark.Text = "add Mark"
        '
        'BTN_addClassSubject
        '
        Me.BTN_addClassSubject.BackColor = System.Drawing.Color.Cornsilk
        Me.BTN_addClassSubject.ForeColor = System.Drawing.Color.Green
        Me.BTN_addClassSubject.Name = "BTN_addClassSubject"
        Me.BTN_addClassSubject.Size = New System.Drawing.Size(190, 22)
        Me.BTN_addClassSubject.Text = "add Class Subject"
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
        'GPnl
        '
        Me.GPnl.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.GPnl.Dock = System.Windows.Forms.DockStyle.Top
        Me.GPnl.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.GPnl.Location = New System.Drawing.Point(0, 0)
        Me.GPnl.Name = "GPnl"
        Me.GPnl.Size = New System.Drawing.Size(806, 4)
        Me.GPnl.TabIndex = 26
        '
        'BodyPNL
        '
        Me.BodyPNL.BackColor = System.Drawing.Color.White
        Me.BodyPNL.Controls.Add(Me.GPnl)
        Me.BodyPNL.Controls.Add(Me.Button1)
        Me.BodyPNL.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BodyPNL.Location = New System.Drawing.Point(0, 31)
        Me.BodyPNL.Name = "BodyPNL"
        Me.BodyPNL.Size = New System.Drawing.Size(806, 509)
        Me.BodyPNL.TabIndex = 30
        '
        'frmExammaster
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(806, 540)
        Me.Controls.Add(Me.BodyPNL)
        Me.Controls.Add(Me.Panel1)
        Me.DoubleBuffered = True
        Me.Name = "frmExammaster"
        Me.Text = "Members"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.BodyPNL.ResumeLayout(False)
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
    Friend WithEvents BTN_addSubject As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BTN_AddExam As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BTNaddMark As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BTN_addClassSubject As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LFinancialYear As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents GPnl As System.Windows.Forms.Panel
    Friend WithEvents BodyPNL As System.Windows.Forms.Panel
    Friend WithEvents LClass As System.Windows.Forms.Label
    Friend WithEvents BTNSubject As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LExamname As System.Windows.Forms.Label
    Friend WithEvents LSection As System.Windows.Forms.Label

End Class
