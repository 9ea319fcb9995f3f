<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFEESMASTER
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
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.CMS_LOADSERVER = New System.Windows.Forms.ToolStripMenuItem()
        Me.BodyPNL = New System.Windows.Forms.Panel()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.BTNDelete = New System.Windows.Forms.Label()
        Me.LName = New System.Windows.Forms.Label()
        Me.LGroupname = New System.Windows.Forms.Label()
        Me.LClass = New System.Windows.Forms.Label()
        Me.BTNNew = New System.Windows.Forms.Label()
        Me.DGV = New IxleLin.MyDataGridView()
        Me.BTNCheck = New System.Windows.Forms.Label()
        Me.TITLELabel = New System.Windows.Forms.Label()
        Me.BodyPNL.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.DGV, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CMS_LOADSERVER
        '
        Me.CMS_LOADSERVER.Name = "CMS_LOADSERVER"
        Me.CMS_LOADSERVER.Size = New System.Drawing.Size(135, 22)
        Me.CMS_LOADSERVER.Text = "Load Server"
        '
        'BodyPNL
        '
        Me.BodyPNL.BackColor = System.Drawing.Color.White
        Me.BodyPNL.Controls.Add(Me.Button1)
        Me.BodyPNL.Controls.Add(Me.DGV)
        Me.BodyPNL.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BodyPNL.Location = New System.Drawing.Point(0, 36)
        Me.BodyPNL.Name = "BodyPNL"
        Me.BodyPNL.Size = New System.Drawing.Size(784, 504)
        Me.BodyPNL.TabIndex = 12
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
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.SteelBlue
        Me.Panel2.BackgroundImage = My.Resources.Resources.mnuback
        Me.Panel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel2.Controls.Add(Me.TITLELabel)
        Me.Panel2.Controls.Add(Me.BTNCheck)
        Me.Panel2.Controls.Add(Me.BTNDelete)
        Me.Panel2.Controls.Add(Me.LName)
        Me.Panel2.Controls.Add(Me.LGroupname)
        Me.Panel2.Controls.Add(Me.LClass)
        Me.Panel2.Controls.Add(Me.BTNNew)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(784, 36)
        Me.Panel2.TabIndex = 11
        '
        'BTNDelete
        '
        Me.BTNDelete.BackColor = System.Drawing.Color.Transparent
        Me.BTNDelete.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BTNDelete.Dock = System.Windows.Forms.DockStyle.Right
        Me.BTNDelete.Font = New System.Drawing.Font("Arial Rounded MT Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTNDelete.ForeColor = System.Drawing.Color.White
        Me.BTNDelete.Location = New System.Drawing.Point(647, 0)
        Me.BTNDelete.Name = "BTNDelete"
        Me.BTNDelete.Size = New System.Drawing.Size(66, 36)
        Me.BTNDelete.TabIndex = 17
        Me.BTNDelete.Text = "Delete"
        Me.BTNDelete.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LName
        '
        Me.LName.BackColor = System.Drawing.Color.Transparent
        Me.LName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LName.Dock = System.Windows.Forms.DockStyle.Left
        Me.LName.Font = New System.Drawing.Font("Arial Rounded MT Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LName.ForeColor = System.Drawing.Color.White
        Me.LName.Location = New System.Drawing.Point(230, 0)
        Me.LName.Name = "LName"
        Me.LName.Size = New System.Drawing.Size(269, 36)
        Me.LName.TabIndex = 15
        Me.LName.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LGroupname
        '
        Me.LGroupname.BackColor = System.Drawing.Color.Transparent
        Me.LGroupname.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LGroupname.Dock = System.Windows.Forms.DockStyle.Left
        Me.LGroupname.Font = New System.Drawing.Font("Arial Rounded MT Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LGroupname.ForeColor = System.Drawing.Color.White
        Me.LGroupname.Location = New System.Drawing.Point(100, 0)
        Me.LGroupname.Name = "LGroupname"
        Me.LGroupname.Size = New System.Drawing.Size(130, 36)
        Me.LGroupname.TabIndex = 14
        Me.LGroupname.Text = "Groupname"
        Me.LGroupname.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LClass
        '
        Me.LClass.BackColor = System.Drawing.Color.Transparent
        Me.LClass.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LClass.Dock = System.Windows.Forms.DockStyle.Left
        Me.LClass.Font = New System.Drawing.Font("Arial Rounded MT Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LClass.ForeColor = System.Drawing.Color.White
        Me.LClass.Location = New System.Drawing.Point(0, 0)
        Me.LClass.Name = "LClass"
        Me.LClass.Size = New System.Drawing.Size(100, 36)
        Me.LClass.TabIndex = 3
        Me.LClass.Text = "Class"
        Me.LClass.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BTNNew
        '
        Me.BTNNew.BackColor = System.Drawing.Color.Transparent
        Me.BTNNew.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BTNNew.Dock = System.Windows.Forms.DockStyle.Right
        Me.BTNNew.Font = New System.Drawing.Font("Arial Rounded MT Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTNNew.ForeColor = System.Drawing.Color.White
        Me.BTNNew.Location = New System.Drawing.Point(713, 0)
        Me.BTNNew.Name = "BTNNew"
        Me.BTNNew.Size = New System.Drawing.Size(71, 36)
        Me.BTNNew.TabIndex = 1
        Me.BTNNew.Text = "New"
        Me.BTNNew.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DGV
        '
        Me.DGV.AllowUserToAddRows = False
        Me.DGV.AllowUserToDeleteRows = False
        Me.DGV.AllowUserToResizeColumns = False
        Me.DGV.AllowUserToResizeRows = False
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.LightYellow
        Me.DGV.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle3
        Me.DGV.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DGV.BackgroundColor = System.Drawing.Color.LightYellow
        Me.DGV.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DGV.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Verdana", 9.75!)
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.Brown
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.DGV.ColumnHeadersHeight = 33
        Me.DGV.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DGV.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DGV.GridColor = System.Drawing.Color.SteelBlue
        Me.DGV.Location = New System.Drawing.Point(0, 0)
        Me.DGV.Name = "DGV"
        Me.DGV.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DGV.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.Azure
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Verdana", 9.75!)
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.SteelBlue
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV.RowHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DGV.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.AutoSizeToAllHeaders
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.LightCyan
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DGV.RowsDefaultCellStyle = DataGridViewCellStyle2
        Me.DGV.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DGV.RowTemplate.Height = 25
        Me.DGV.RowTemplate.ReadOnly = True
        Me.DGV.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV.Size = New System.Drawing.Size(784, 504)
        Me.DGV.TabIndex = 4
        '
        'BTNCheck
        '
        Me.BTNCheck.BackColor = System.Drawing.Color.Transparent
        Me.BTNCheck.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BTNCheck.Dock = System.Windows.Forms.DockStyle.Right
        Me.BTNCheck.Font = New System.Drawing.Font("Arial Rounded MT Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTNCheck.ForeColor = System.Drawing.Color.White
        Me.BTNCheck.Location = New System.Drawing.Point(549, 0)
        Me.BTNCheck.Name = "BTNCheck"
        Me.BTNCheck.Size = New System.Drawing.Size(98, 36)
        Me.BTNCheck.TabIndex = 19
        Me.BTNCheck.Text = "Checkfees"
        Me.BTNCheck.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TITLELabel
        '
        Me.TITLELabel.BackColor = System.Drawing.Color.Transparent
        Me.TITLELabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TITLELabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TITLELabel.Font = New System.Drawing.Font("Verdana", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TITLELabel.ForeColor = System.Drawing.Color.White
        Me.TITLELabel.Location = New System.Drawing.Point(499, 0)
        Me.TITLELabel.Name = "TITLELabel"
        Me.TITLELabel.Size = New System.Drawing.Size(50, 36)
        Me.TITLELabel.TabIndex = 20
        Me.TITLELabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmFEESMASTER
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DimGray
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CancelButton = Me.Button1
        Me.ClientSize = New System.Drawing.Size(784, 540)
        Me.Controls.Add(Me.BodyPNL)
        Me.Controls.Add(Me.Panel2)
        Me.DoubleBuffered = True
        Me.Name = "frmFEESMASTER"
        Me.Text = "Form2"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.BodyPNL.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        CType(Me.DGV, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents CMS_LOADSERVER As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents LClass As System.Windows.Forms.Label
    Friend WithEvents BTNNew As System.Windows.Forms.Label
    Friend WithEvents BodyPNL As System.Windows.Forms.Panel
    Public WithEvents DGV As IxleLin.MyDataGridView
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents LName As System.Windows.Forms.Label
    Friend WithEvents BTNDelete As System.Windows.Forms.Label
    Friend WithEvents LGroupname As System.Windows.Forms.Label
    Friend WithEvents TITLELabel As System.Windows.Forms.Label
    Friend WithEvents BTNCheck As System.Windows.Forms.Label
End Class
