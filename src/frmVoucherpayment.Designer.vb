<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmVoucherpayment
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.BTNStudent = New System.Windows.Forms.Label()
        Me.BTNSearch = New System.Windows.Forms.Label()
        Me.TSType = New System.Windows.Forms.Label()
        Me.LReceipt = New System.Windows.Forms.Label()
        Me.LBalance = New System.Windows.Forms.Label()
        Me.BTNDelete = New System.Windows.Forms.Label()
        Me.BTNSave = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.LDetails = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.PGRID = New IxleLin.MyDataGridView()
        Me.VNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Particular = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Amount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Receipt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Balance = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Remarks = New System.Windows.Forms.DataGridViewTextBoxColumn()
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
        Me.Panel1.Controls.Add(Me.BTNSearch)
        Me.Panel1.Controls.Add(Me.TSType)
        Me.Panel1.Controls.Add(Me.LReceipt)
        Me.Panel1.Controls.Add(Me.LBalance)
        Me.Panel1.Controls.Add(Me.BTNDelete)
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
        Me.BTNStudent.Size = New System.Drawing.Size(124, 41)
        Me.BTNStudent.TabIndex = 20
        Me.BTNStudent.Text = "Student"
        Me.BTNStudent.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BTNSearch
        '
        Me.BTNSearch.BackColor = System.Drawing.Color.Transparent
        Me.BTNSearch.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BTNSearch.Dock = System.Windows.Forms.DockStyle.Right
        Me.BTNSearch.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTNSearch.Location = New System.Drawing.Point(124, 0)
        Me.BTNSearch.Name = "BTNSearch"
        Me.BTNSearch.Size = New System.Drawing.Size(101, 41)
        Me.BTNSearch.TabIndex = 19
        Me.BTNSearch.Text = "Search"
        Me.BTNSearch.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TSType
        '
        Me.TSType.BackColor = System.Drawing.Color.Transparent
        Me.TSType.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TSType.Dock = System.Windows.Forms.DockStyle.Right
        Me.TSType.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TSType.Location = New System.Drawing.Point(225, 0)
        Me.TSType.Name = "TSType"
        Me.TSType.Size = New System.Drawing.Size(104, 41)
        Me.TSType.TabIndex = 18
        Me.TSType.Text = "Opening balance"
        Me.TSType.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LReceipt
        '
        Me.LReceipt.BackColor = System.Drawing.Color.Transparent
        Me.LReceipt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LReceipt.Dock = System.Windows.Forms.DockStyle.Right
        Me.LReceipt.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LReceipt.Location = New System.Drawing.Point(329, 0)
        Me.LReceipt.Name = "LReceipt"
        Me.LReceipt.Size = New System.Drawing.Size(101, 41)
        Me.LReceipt.TabIndex = 17
        Me.LReceipt.Text = "Amount"
        Me.LReceipt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBalance
        '
        Me.LBalance.BackColor = System.Drawing.Color.Transparent
        Me.LBalance.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LBalance.Dock = System.Windows.Forms.DockStyle.Right
        Me.LBalance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBalance.Location = New System.Drawing.Point(430, 0)
        Me.LBalance.Name = "LBalance"
        Me.LBalance.Size = New System.Drawing.Size(101, 41)
        Me.LBalance.TabIndex = 16
        Me.LBalance.Text = "Balance"
        Me.LBalance.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BTNDelete
        '
        Me.BTNDelete.BackColor = System.Drawing.Color.Transparent
        Me.BTNDelete.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BTNDelete.Dock = System.Windows.Forms.DockStyle.Right
        Me.BTNDelete.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTNDelete.ForeColor = System.Drawing.Color.Maroon
        Me.BTNDelete.Image = My.Resources.Resources._save
        Me.BTNDelete.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BTNDelete.Location = New System.Drawing.Point(531, 0)
        Me.BTNDelete.Name = "BTNDelete"
        Me.BTNDelete.Size = New System.Drawing.Size(101, 41)
        Me.BTNDelete.TabIndex = 15
        Me.BTNDelete.Text = "Delete"
        Me.BTNDelete.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        Me.Panel2.Location = New System.Drawing.Point(0, 359)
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
        Me.Panel3.Size = New System.Drawing.Size(733, 318)
        Me.Panel3.TabIndex = 4
        '
        'PGRID
        '
        Me.PGRID.AllowUserToAddRows = False
        Me.PGRID.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.PGRID.BackgroundColor = System.Drawing.Color.AntiqueWhite
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.DarkRed
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.PGRID.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.PGRID.ColumnHeadersHeight = 30
        Me.PGRID.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.VNo, Me.VDate, Me.Particular, Me.Amount, Me.Receipt, Me.Balance, Me.Remarks})
        Me.PGRID.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PGRID.Location = New System.Drawing.Point(0, 0)
        Me.PGRID.Name = "PGRID"
        Me.PGRID.RowTemplate.Height = 30
        Me.PGRID.Size = New System.Drawing.Size(733, 318)
        Me.PGRID.TabIndex = 0
        '
        'VNo
        '
        Me.VNo.FillWeight = 8.0!
        Me.VNo.HeaderText = "VNo"
        Me.VNo.Name = "VNo"
        Me.VNo.ReadOnly = True
        '
        'VDate
        '
        Me.VDate.FillWeight = 10.0!
        Me.VDate.HeaderText = "Date"
        Me.VDate.Name = "VDate"
        '
        'Particular
        '
        Me.Particular.FillWeight = 18.0!
        Me.Particular.HeaderText = "Particular"
        Me.Particular.Name = "Particular"
        Me.Particular.ReadOnly = True
        '
        'Amount
        '
        Me.Amount.FillWeight = 10.0!
        Me.Amount.HeaderText = "Opening Balance"
        Me.Amount.Name = "Amount"
        Me.Amount.ReadOnly = True
        '
        'Receipt
        '
        Me.Receipt.FillWeight = 10.0!
        Me.Receipt.HeaderText = "Amount"
        Me.Receipt.Name = "Receipt"
        '
        'Balance
        '
        Me.Balance.FillWeight = 10.0!
        Me.Balance.HeaderText = "Balance"
        Me.Balance.Name = "Balance"
        Me.Balance.ReadOnly = True
        '
        'Remarks
        '
        Me.Remarks.FillWeight = 22.0!
        Me.Remarks.HeaderText = "Duedetails"
        Me.Remarks.Name = "Remarks"
        '
        'frmVoucherpayment
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(733, 394)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "frmVoucherpayment"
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
    Friend WithEvents BTNSearch As System.Windows.Forms.Label
    Friend WithEvents TSType As System.Windows.Forms.Label
    Friend WithEvents LReceipt As System.Windows.Forms.Label
    Friend WithEvents LBalance As System.Windows.Forms.Label
    Friend WithEvents BTNDelete As System.Windows.Forms.Label
    Friend WithEvents VNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Particular As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Amount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Receipt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Balance As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Remarks As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
