<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Stockadd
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
        Me.tvno = New System.Windows.Forms.TextBox
        Me.tdate = New System.Windows.Forms.MaskedTextBox
        Me.tadminno = New System.Windows.Forms.TextBox
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.Feesname = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Amount = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Button1 = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.fname = New System.Windows.Forms.Label
        Me.cname = New System.Windows.Forms.Label
        Me.rname = New System.Windows.Forms.Label
        Me.lname = New System.Windows.Forms.Label
        Me.ano = New System.Windows.Forms.Label
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tvno
        '
        Me.tvno.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tvno.Location = New System.Drawing.Point(188, 12)
        Me.tvno.Name = "tvno"
        Me.tvno.Size = New System.Drawing.Size(397, 20)
        Me.tvno.TabIndex = 0
        '
        'tdate
        '
        Me.tdate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tdate.Location = New System.Drawing.Point(188, 51)
        Me.tdate.Mask = "00/00/0000"
        Me.tdate.Name = "tdate"
        Me.tdate.Size = New System.Drawing.Size(397, 20)
        Me.tdate.TabIndex = 1
        Me.tdate.ValidatingType = GetType(Date)
        '
        'tadminno
        '
        Me.tadminno.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tadminno.Location = New System.Drawing.Point(188, 90)
        Me.tadminno.Name = "tadminno"
        Me.tadminno.Size = New System.Drawing.Size(397, 20)
        Me.tadminno.TabIndex = 2
        '
        'DataGridView1
        '
        Me.DataGridView1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Feesname, Me.Amount})
        Me.DataGridView1.Location = New System.Drawing.Point(119, 134)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(466, 252)
        Me.DataGridView1.TabIndex = 3
        '
        'Feesname
        '
        Me.Feesname.FillWeight = 70.0!
        Me.Feesname.HeaderText = "Feesname"
        Me.Feesname.Name = "Feesname"
        '
        'Amount
        '
        Me.Amount.FillWeight = 30.0!
        Me.Amount.HeaderText = "Amount"
        Me.Amount.Name = "Amount"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(119, 392)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(466, 23)
        Me.Button1.TabIndex = 4
        Me.Button1.Text = "save"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(116, 97)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(44, 13)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Adm'No"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(119, 57)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(30, 13)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "Date"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(121, 19)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(28, 13)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "VNo"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(628, 397)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(38, 13)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "Delete"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(718, 397)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(41, 13)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "Search"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(629, 12)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(69, 13)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "Admission no"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(629, 51)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(35, 13)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "Name"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(629, 90)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(39, 13)
        Me.Label8.TabIndex = 13
        Me.Label8.Text = "RollNo"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(629, 134)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(32, 13)
        Me.Label9.TabIndex = 14
        Me.Label9.Text = "Class"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(629, 182)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(63, 13)
        Me.Label10.TabIndex = 15
        Me.Label10.Text = "Fathername"
        '
        'fname
        '
        Me.fname.AutoSize = True
        Me.fname.Location = New System.Drawing.Point(729, 182)
        Me.fname.Name = "fname"
        Me.fname.Size = New System.Drawing.Size(63, 13)
        Me.fname.TabIndex = 20
        Me.fname.Text = "Fathername"
        '
        'cname
        '
        Me.cname.AutoSize = True
        Me.cname.Location = New System.Drawing.Point(729, 134)
        Me.cname.Name = "cname"
        Me.cname.Size = New System.Drawing.Size(32, 13)
        Me.cname.TabIndex = 19
        Me.cname.Text = "Class"
        '
        'rname
        '
        Me.rname.AutoSize = True
        Me.rname.Location = New System.Drawing.Point(729, 90)
        Me.rname.Name = "rname"
        Me.rname.Size = New System.Drawing.Size(39, 13)
        Me.rname.TabIndex = 18
        Me.rname.Text = "RollNo"
        '
        'lname
        '
        Me.lname.AutoSize = True
        Me.lname.Location = New System.Drawing.Point(729, 51)
        Me.lname.Name = "lname"
        Me.lname.Size = New System.Drawing.Size(35, 13)
        Me.lname.TabIndex = 17
        Me.lname.Text = "Name"
        '
        'ano
        '
        Me.ano.AutoSize = True
        Me.ano.Location = New System.Drawing.Point(729, 12)
        Me.ano.Name = "ano"
        Me.ano.Size = New System.Drawing.Size(69, 13)
        Me.ano.TabIndex = 16
        Me.ano.Text = "Admission no"
        '
        'Stockadd
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(861, 439)
        Me.Controls.Add(Me.fname)
        Me.Controls.Add(Me.cname)
        Me.Controls.Add(Me.rname)
        Me.Controls.Add(Me.lname)
        Me.Controls.Add(Me.ano)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.tadminno)
        Me.Controls.Add(Me.tdate)
        Me.Controls.Add(Me.tvno)
        Me.Name = "Stockadd"
        Me.Text = "Stockadd"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents tvno As System.Windows.Forms.TextBox
    Friend WithEvents tdate As System.Windows.Forms.MaskedTextBox
    Friend WithEvents tadminno As System.Windows.Forms.TextBox
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Feesname As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Amount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents fname As System.Windows.Forms.Label
    Friend WithEvents cname As System.Windows.Forms.Label
    Friend WithEvents rname As System.Windows.Forms.Label
    Friend WithEvents lname As System.Windows.Forms.Label
    Friend WithEvents ano As System.Windows.Forms.Label
End Class
