<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAdvance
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
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.BTNStudent = New System.Windows.Forms.Label
        Me.LIn = New System.Windows.Forms.Label
        Me.LOut = New System.Windows.Forms.Label
        Me.BTNSave = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.LDetails = New System.Windows.Forms.Label
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.PGRID = New IxleLin.MyDataGridView
        Me.AdmissionNo = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Student = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.VDate = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Amount = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Edit = New System.Windows.Forms.DataGridViewButtonColumn
        Me.Remarks = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.PGRID, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackgroundImage = My.Resources.Resources.mnu_back_2
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel1.Controls.Add(Me.BTNStudent)
        Me.Panel1.Controls.Add(Me.LIn)
        Me.Panel1.Controls.Add(Me.LOut)
        Me.Panel1.Controls.Add(Me.BTNSave)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(733, 41)
        Me.Panel1.TabIndex = 2
        '
        'BTNStudent
        '
        Me.BTNStudent.BackColor = System.Drawing.Color.Transparent
        Me.BTNStudent.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BTNStudent.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BTNStudent.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTNStudent.Location = New System.Drawing.Point(0, 0)
        Me.BTNStudent.Name = "BTNStudent"
        Me.BTNStudent.Size = New System.Drawing.Size(430, 41)
        Me.BTNStudent.TabIndex = 14
        Me.BTNStudent.Text = "Student"
        Me.BTNStudent.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LIn
        '
        Me.LIn.BackColor = System.Drawing.Color.Transparent
        Me.LIn.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LIn.Dock = System.Windows.Forms.DockStyle.Right
        Me.LIn.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LIn.Location = New System.Drawing.Point(430, 0)
        Me.LIn.Name = "LIn"
        Me.LIn.Size = New System.Drawing.Size(101, 41)
        Me.LIn.TabIndex = 13
        Me.LIn.Text = "IN"
        Me.LIn.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LOut
        '
        Me.LOut.BackColor = System.Drawing.Color.Transparent
        Me.LOut.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LOut.Dock = System.Windows.Forms.DockStyle.Right
        Me.LOut.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LOut.Location = New System.Drawing.Point(531, 0)
        Me.LOut.Name = "LOut"
        Me.LOut.Size = New System.Drawing.Size(101, 41)
        Me.LOut.TabIndex = 11
        Me.LOut.Text = "OUT"
        Me.LOut.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BTNSave
        '
        Me.BTNSave.BackColor = System.Drawing.Color.Transparent
        Me.BTNSave.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BTNSave.Dock = System.Windows.Forms.DockStyle.Right
        Me.BTNSave.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTNSave.ForeColor = System.Drawing.Color.Maroon
        Me.BTNSave.Image = My.Resources.Resources._save
        Me.BTNSave.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BTNSave.Location = New System.Drawing.Point(632, 0)
        Me.BTNSave.Name = "BTNSave"
        Me.BTNSave.Size = New System.Drawing.Size(101, 41)
        Me.BTNSave.TabIndex = 2
        Me.BTNSave.Text = "Save"
        Me.BTNSave.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel2
        '
        Me.Panel2.BackgroundImage = My.Resources.Resources.mnu_back_2
        Me.Panel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel2.Controls.Add(Me.LDetails)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel2.Location = New System.Drawing.Point(0, 451)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(733, 35)
        Me.Panel2.TabIndex = 3
        '
        'LDetails
        '
        Me.LDetails.BackColor = System.Drawing.Color.Transparent
        Me.LDetails.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LDetails.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LDetails.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LDetails.Location = New System.Drawing.Point(0, 0)
        Me.LDetails.Name = "LDetails"
        Me.LDetails.Size = New System.Drawing.Size(733, 35)
        Me.LDetails.TabIndex = 0
        Me.LDetails.Text = "Student"
        Me.LDetails.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.PGRID)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel3.Location = New System.Drawing.Point(0, 41)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(733, 410)
        Me.Panel3.TabIndex = 4
        '
        'PGRID
        '
        Me.PGRID.AllowUserToAddRows = False
        Me.PGRID.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.PGRID.BackgroundColor = System.Drawing.Color.AntiqueWhite
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.DarkRed
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.PGRID.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.PGRID.ColumnHeadersHeight = 30
        Me.PGRID.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.AdmissionNo, Me.Student, Me.VDate, Me.Amount, Me.Edit, Me.Remarks})
        Me.PGRID.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PGRID.Location = New System.Drawing.Point(0, 0)
        Me.PGRID.Name = "PGRID"
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.Black
        Me.PGRID.RowsDefaultCellStyle = DataGridViewCellStyle5
        Me.PGRID.RowTemplate.Height = 30
        Me.PGRID.Size = New System.Drawing.Size(733, 410)
        Me.PGRID.TabIndex = 0
        '
        'AdmissionNo
        '
        Me.AdmissionNo.FillWeight = 17.75814!
        Me.AdmissionNo.HeaderText = "Admis'No"
        Me.AdmissionNo.Name = "AdmissionNo"
        Me.AdmissionNo.ReadOnly = True
        '
        'Student
        '
        Me.Student.FillWeight = 39.95581!
        Me.Student.HeaderText = "Student"
        Me.Student.Name = "Student"
        Me.Student.ReadOnly = True
        '
        'VDate
        '
        Me.VDate.FillWeight = 22.19767!
        Me.VDate.HeaderText = "Date"
        Me.VDate.Name = "VDate"
        '
        'Amount
        '
        Me.Amount.FillWeight = 22.19767!
        Me.Amount.HeaderText = "Amount"
        Me.Amount.Name = "Amount"
        '
        'Edit
        '
        Me.Edit.FillWeight = 20.0!
        Me.Edit.HeaderText = "Edit"
        Me.Edit.Name = "Edit"
        Me.Edit.ReadOnly = True
        Me.Edit.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Edit.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'Remarks
        '
        Me.Remarks.FillWeight = 17.05584!
        Me.Remarks.HeaderText = "Remarks"
        Me.Remarks.Name = "Remarks"
        '
        'frmAdvance
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(733, 486)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "frmAdvance"
        Me.Text = "frmOpeningreceipt"
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        CType(Me.PGRID, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents BTNSave As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents PGRID As MyDataGridView
    Friend WithEvents LDetails As System.Windows.Forms.Label
    Friend WithEvents BTNStudent As System.Windows.Forms.Label
    Friend WithEvents LIn As System.Windows.Forms.Label
    Friend WithEvents LOut As System.Windows.Forms.Label
    Friend WithEvents AdmissionNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Student As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Amount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Edit As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents Remarks As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
