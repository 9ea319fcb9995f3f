<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Dialog1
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
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.DGV = New System.Windows.Forms.DataGridView()
        Me.SerialNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Admno = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EFathername = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Gender = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RegisterNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Conduct = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Attendance = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Place = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GEdit = New System.Windows.Forms.DataGridViewButtonColumn()
        CType(Me.DGV, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DGV
        '
        Me.DGV.AllowUserToAddRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.PapayaWhip
        Me.DGV.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DGV.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DGV.BackgroundColor = System.Drawing.Color.PapayaWhip
        Me.DGV.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.LightSeaGreen
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DGV.ColumnHeadersHeight = 30
        Me.DGV.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SerialNo, Me.Admno, Me.SName, Me.EFathername, Me.Gender, Me.RegisterNo, Me.Conduct, Me.Attendance, Me.Place, Me.GEdit})
        Me.DGV.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DGV.Location = New System.Drawing.Point(0, 0)
        Me.DGV.Name = "DGV"
        Me.DGV.RowHeadersVisible = False
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.PaleGreen
        Me.DGV.RowsDefaultCellStyle = DataGridViewCellStyle3
        Me.DGV.Size = New System.Drawing.Size(1094, 439)
        Me.DGV.TabIndex = 29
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
        'EFathername
        '
        Me.EFathername.FillWeight = 25.0!
        Me.EFathername.HeaderText = "Father"
        Me.EFathername.Name = "EFathername"
        Me.EFathername.ReadOnly = True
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
        'Dialog1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1094, 439)
        Me.Controls.Add(Me.DGV)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Dialog1"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Dialog1"
        CType(Me.DGV, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DGV As System.Windows.Forms.DataGridView
    Friend WithEvents SerialNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Admno As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EFathername As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Gender As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RegisterNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Conduct As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Attendance As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Place As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GEdit As System.Windows.Forms.DataGridViewButtonColumn

End Class
