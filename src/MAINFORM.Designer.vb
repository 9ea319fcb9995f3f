<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MAINFORM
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.MENU = New System.Windows.Forms.MenuStrip
        Me.MNUMasters = New System.Windows.Forms.ToolStripMenuItem
        Me.MNUStudents = New System.Windows.Forms.ToolStripMenuItem
        Me.MNUFees = New System.Windows.Forms.ToolStripMenuItem
        Me.MNUExams = New System.Windows.Forms.ToolStripMenuItem
        Me.MNUActivities = New System.Windows.Forms.ToolStripMenuItem
        Me.MNUTransport = New System.Windows.Forms.ToolStripMenuItem
        Me.MNUReports = New System.Windows.Forms.ToolStripMenuItem
        Me.STATUS = New System.Windows.Forms.StatusStrip
        Me.Username = New System.Windows.Forms.ToolStripStatusLabel
        Me.Usertype = New System.Windows.Forms.ToolStripStatusLabel
        Me.LFinancialyear = New System.Windows.Forms.ToolStripStatusLabel
        Me.MDITAB = New System.Windows.Forms.TabControl
        Me.MENU.SuspendLayout()
        Me.STATUS.SuspendLayout()
        Me.SuspendLayout()
        '
        'MENU
        '
        Me.MENU.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MNUMasters, Me.MNUStudents, Me.MNUFees, Me.MNUExams, Me.MNUActivities, Me.MNUTransport, Me.MNUReports})
        Me.MENU.Location = New System.Drawing.Point(0, 0)
        Me.MENU.Name = "MENU"
        Me.MENU.Size = New System.Drawing.Size(1008, 24)
        Me.MENU.TabIndex = 0
        '
        'MNUMasters
        '
        Me.MNUMasters.Name = "MNUMasters"
        Me.MNUMasters.Text = "&Masters"
        '
        'MNUStudents
        '
        Me.MNUStudents.Name = "MNUStudents"
        Me.MNUStudents.Text = "&Students"
        '
        'MNUFees
        '
        Me.MNUFees.Name = "MNUFees"
        Me.MNUFees.Text = "&Fees"
        '
        'MNUExams
        '
        Me.MNUExams.Name = "MNUExams"
        Me.MNUExams.Text = "&Exams"
        '
        'MNUActivities
        '
        Me.MNUActivities.Name = "MNUActivities"
        Me.MNUActivities.Text = "&Activities"
        '
        'MNUTransport
        '
        Me.MNUTransport.Name = "MNUTransport"
        Me.MNUTransport.Text = "&Transport"
        '
        'MNUReports
        '
        Me.MNUReports.Name = "MNUReports"
        Me.MNUReports.Text = "&Reports"
        '
        'STATUS
        '
        Me.STATUS.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Username, Me.Usertype, Me.LFinancialyear})
        Me.STATUS.Location = New System.Drawing.Point(0, 707)
        Me.STATUS.Name = "STATUS"
        Me.STATUS.Size = New System.Drawing.Size(1008, 22)
        Me.STATUS.TabIndex = 2
        '
        'Username
        '
        Me.Username.Name = "Username"
        Me.Username.Text = "Username"
        '
        'Usertype
        '
        Me.Usertype.Name = "Usertype"
        Me.Usertype.Text = "Usertype"
        '
        'LFinancialyear
        '
        Me.LFinancialyear.Name = "LFinancialyear"
        Me.LFinancialyear.Text = "Financialyear"
        '
        'MDITAB
        '
        Me.MDITAB.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MDITAB.Location = New System.Drawing.Point(0, 24)
        Me.MDITAB.Name = "MDITAB"
        Me.MDITAB.SelectedIndex = 0
        Me.MDITAB.Size = New System.Drawing.Size(1008, 683)
        Me.MDITAB.TabIndex = 1
        '
        'MAINFORM
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1008, 729)
        Me.Controls.Add(Me.MDITAB)
        Me.Controls.Add(Me.STATUS)
        Me.Controls.Add(Me.MENU)
        Me.MainMenuStrip = Me.MENU
        Me.Name = "MAINFORM"
        Me.Text = "IxleLin"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MENU.ResumeLayout(False)
        Me.MENU.PerformLayout()
        Me.STATUS.ResumeLayout(False)
        Me.STATUS.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MENU As System.Windows.Forms.MenuStrip
    Friend WithEvents MNUMasters As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MNUStudents As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MNUFees As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MNUExams As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MNUActivities As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MNUTransport As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MNUReports As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents STATUS As System.Windows.Forms.StatusStrip
    Friend WithEvents Username As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Usertype As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents LFinancialyear As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents MDITAB As System.Windows.Forms.TabControl
End Class
