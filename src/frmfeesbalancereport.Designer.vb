<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmfeesbalancereport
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
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.TMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.BTN_Feesbalance = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem9 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem
        Me.BTN_addSection = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem
        Me.BTN_Custom = New System.Windows.Forms.ToolStripMenuItem
        Me.TermFees = New System.Windows.Forms.ToolStripMenuItem
        Me.BTN_Feessummary = New System.Windows.Forms.ToolStripMenuItem
        Me.LStatus = New System.Windows.Forms.Label
        Me.CrystalReportViewer1 = New CrystalDecisions.Windows.Forms.CrystalReportViewer
        Me.ToolStripMenuItem10 = New System.Windows.Forms.ToolStripMenuItem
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
        Me.TMenu.BackColor = System.Drawing.Color.Brown
        Me.TMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BTN_Feesbalance, Me.ToolStripMenuItem4, Me.ToolStripMenuItem9, Me.ToolStripMenuItem3, Me.ToolStripMenuItem10, Me.ToolStripMenuItem2, Me.ToolStripMenuItem5, Me.ToolStripMenuItem1, Me.ToolStripMenuItem6, Me.ToolStripMenuItem7, Me.BTN_addSection, Me.ToolStripMenuItem8, Me.BTN_Custom, Me.TermFees, Me.BTN_Feessummary})
        Me.TMenu.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TMenu.ForeColor = System.Drawing.Color.Orange
        Me.TMenu.ImageTransparentColor = System.Drawing.Color.Green
        Me.TMenu.Name = "TMenu"
        Me.TMenu.Size = New System.Drawing.Size(98, 27)
        Me.TMenu.Text = "Fees Balane"
        '
        'BTN_Feesbalance
        '
        Me.BTN_Feesbalance.BackColor = System.Drawing.Color.Cornsilk
        Me.BTN_Feesbalance.ForeColor = System.Drawing.Color.Green
        Me.BTN_Feesbalance.Name = "BTN_Feesbalance"
        Me.BTN_Feesbalance.Size = New System.Drawing.Size(209, 22)
        Me.BTN_Feesbalance.Text = "Total Feesbalance"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.BackColor = System.Drawing.Color.Cornsilk
        Me.ToolStripMenuItem4.ForeColor = System.Drawing.Color.Green
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(209, 22)
        Me.ToolStripMenuItem4.Text = "School Fees"
        '
        'ToolStripMenuItem9
        '
        Me.ToolStripMenuItem9.BackColor = System.Drawing.Color.Cornsilk
        Me.ToolStripMenuItem9.ForeColor = System.Drawing.Color.Green
        Me.ToolStripMenuItem9.Name = "ToolStripMenuItem9"
        Me.ToolStripMenuItem9.Size = New System.Drawing.Size(209, 22)
        Me.ToolStripMenuItem9.Text = "College Fees"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.BackColor = System.Drawing.Color.Cornsilk
        Me.ToolStripMenuItem3.ForeColor = System.Drawing.Color.Green
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(209, 22)
        Me.ToolStripMenuItem3.Text = "Hostel Fees"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.BackColor = System.Drawing.Color.Cornsilk
        Me.ToolStripMenuItem2.ForeColor = System.Drawing.Color.Green
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(209, 22)
        Me.ToolStripMenuItem2.Text = "Bus Fees"
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.BackColor = System.Drawing.Color.Cornsilk
        Me.ToolStripMenuItem5.ForeColor = System.Drawing.Color.Green
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(209, 22)
        Me.ToolStripMenuItem5.Text = "Book Fees"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.BackColor = System.Drawing.Color.Cornsilk
        Me.ToolStripMenuItem1.ForeColor = System.Drawing.Color.Green
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(209, 22)
        Me.ToolStripMenuItem1.Text = "Uniform Fees"
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.BackColor = System.Drawing.Color.Cornsilk
        Me.ToolStripMenuItem6.ForeColor = System.Drawing.Color.Green
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(209, 22)
        Me.ToolStripMenuItem6.Text = "Extracurricular Fees"
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.BackColor = System.Drawing.Color.Cornsilk
        Me.ToolStripMenuItem7.ForeColor = System.Drawing.Color.Green
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(209, 22)
        Me.ToolStripMenuItem7.Text = "Exam Fees"
        '
        'BTN_addSection
        '
        Me.BTN_addSection.BackColor = System.Drawing.Color.Cornsilk
        Me.BTN_addSection.ForeColor = System.Drawing.Color.Green
        Me.BTN_addSection.Name = "BTN_addSection"
        Me.BTN_addSection.Size = New System.Drawing.Size(209, 22)
        Me.BTN_addSection.Text = "Admission Fees"
        '
        'ToolStripMenuItem8
        '
        Me.ToolStripMenuItem8.BackColor = System.Drawing.Color.Cornsilk
        Me.ToolStripMenuItem8.ForeColor = System.Drawing.Color.Green
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        Me.ToolStripMenuItem8.Size = New System.Drawing.Size(209, 22)
        Me.ToolStripMenuItem8.Text = "Smart Fees"
        '
        'BTN_Custom
        '
        Me.BTN_Custom.BackColor = System.Drawing.Color.Cornsilk
        Me.BTN_Custom.ForeColor = System.Drawing.Color.Green
        Me.BTN_Custom.Name = "BTN_Custom"
        Me.BTN_Custom.Size = New System.Drawing.Size(209, 22)
        Me.BTN_Custom.Text = "Customized Fees"
        '
        'TermFees
        '
        Me.TermFees.BackColor = System.Drawing.Color.Cornsilk
        Me.TermFees.ForeColor = System.Drawing.Color.Green
        Me.TermFees.Name = "TermFees"
        Me.TermFees.Size = New System.Drawing.Size(209, 22)
        Me.TermFees.Text = "Term (W) Fees"
        '
        'BTN_Feessummary
        '
        Me.BTN_Feessummary.BackColor = System.Drawing.Color.Cornsilk
        Me.BTN_Feessummary.ForeColor = System.Drawing.Color.Green
        Me.BTN_Feessummary.Name = "BTN_Feessummary"
        Me.BTN_Feessummary.Size = New System.Drawing.Size(209, 22)
        Me.BTN_Feessummary.Text = "Fees Summary"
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
        'ToolStripMenuItem10
        '
        Me.ToolStripMenuItem10.BackColor = System.Drawing.Color.Cornsilk
        Me.ToolStripMenuItem10.ForeColor = System.Drawing.Color.Green
        Me.ToolStripMenuItem10.Name = "ToolStripMenuItem10"
        Me.ToolStripMenuItem10.Size = New System.Drawing.Size(209, 22)
        Me.ToolStripMenuItem10.Text = "Advance"
        '
        'frmfeesbalancereport
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(927, 402)
        Me.Controls.Add(Me.CrystalReportViewer1)
        Me.Controls.Add(Me.Panel1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "frmfeesbalancereport"
        Me.Text = "Feesreport"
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
    Friend WithEvents CrystalReportViewer1 As CrystalDecisions.Windows.Forms.CrystalReportViewer
    Friend WithEvents TMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BTN_Feesbalance As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BTN_addSection As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BTN_Custom As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TermFees As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BTN_Feessummary As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem10 As System.Windows.Forms.ToolStripMenuItem
End Class
