<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmADDBUS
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
    Me.CMS_Server = New System.Windows.Forms.ContextMenuStrip(Me.components)
    Me.CMS_LOADSERVER = New System.Windows.Forms.ToolStripMenuItem
    Me.CMS_Company = New System.Windows.Forms.ContextMenuStrip(Me.components)
    Me.CMS_LOADCOMPANY = New System.Windows.Forms.ToolStripMenuItem
    Me.BW1 = New System.ComponentModel.BackgroundWorker
    Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
    Me.Panel2 = New System.Windows.Forms.Panel
    Me.LGroupname = New System.Windows.Forms.Label
    Me.LClass = New System.Windows.Forms.Label
    Me.TITLELabel = New System.Windows.Forms.Label
    Me.Panel3 = New System.Windows.Forms.Panel
    Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel
    Me.Button1 = New System.Windows.Forms.Button
    Me.Panel1 = New System.Windows.Forms.Panel
    Me.BTNOk = New System.Windows.Forms.Label
    Me.BTNCancel = New System.Windows.Forms.Label
    Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
    Me.Panel4 = New System.Windows.Forms.Panel
    Me.Panel10 = New System.Windows.Forms.Panel
    Me.Panel11 = New System.Windows.Forms.Panel
    Me.BodyPNL = New System.Windows.Forms.Panel
    Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel
    Me.Panel14 = New System.Windows.Forms.Panel
    Me.Drivertxt = New System.Windows.Forms.TextBox
    Me.Label8 = New System.Windows.Forms.Label
    Me.Panel13 = New System.Windows.Forms.Panel
    Me.Busfortxt = New System.Windows.Forms.TextBox
    Me.Label7 = New System.Windows.Forms.Label
    Me.Panel9 = New System.Windows.Forms.Panel
    Me.FCDateTxt = New System.Windows.Forms.TextBox
    Me.Label5 = New System.Windows.Forms.Label
    Me.Panel7 = New System.Windows.Forms.Panel
    Me.Conductortxt = New System.Windows.Forms.TextBox
    Me.Label3 = New System.Windows.Forms.Label
    Me.Panel5 = New System.Windows.Forms.Panel
    Me.Nametxt = New System.Windows.Forms.TextBox
    Me.Label2 = New System.Windows.Forms.Label
    Me.Panel8 = New System.Windows.Forms.Panel
    Me.BusNoTxt = New System.Windows.Forms.TextBox
    Me.Label4 = New System.Windows.Forms.Label
    Me.Panel12 = New System.Windows.Forms.Panel
    Me.TotalSeatTxt = New System.Windows.Forms.TextBox
    Me.Label6 = New System.Windows.Forms.Label
    Me.CMS_Server.SuspendLayout()
    Me.CMS_Company.SuspendLayout()
    Me.Panel2.SuspendLayout()
    Me.Panel1.SuspendLayout()
    Me.TableLayoutPanel1.SuspendLayout()
    Me.BodyPNL.SuspendLayout()
    Me.TableLayoutPanel4.SuspendLayout()
    Me.Panel14.SuspendLayout()
    Me.Panel13.SuspendLayout()
    Me.Panel9.SuspendLayout()
    Me.Panel7.SuspendLayout()
    Me.Panel5.SuspendLayout()
    Me.Panel8.SuspendLayout()
    Me.Panel12.SuspendLayout()
    Me.SuspendLayout()
    '
    'CMS_Server
    '
    Me.CMS_Server.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CMS_LOADSERVER})
    Me.CMS_Server.Name = "CMS"
    Me.CMS_Server.Size = New System.Drawing.Size(136, 26)
    '
    'CMS_LOADSERVER
    '
    Me.CMS_LOADSERVER.Name = "CMS_LOADSERVER"
    Me.CMS_LOADSERVER.Size = New System.Drawing.Size(135, 22)
    Me.CMS_LOADSERVER.Text = "Load Server"
    '
    'CMS_Company
    '
    Me.CMS_Company.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CMS_LOADCOMPANY})
    Me.CMS_Company.Name = "CMS"
    Me.CMS_Company.Size = New System.Drawing.Size(156, 26)
    '
    'CMS_LOADCOMPANY
    '
    Me.CMS_LOADCOMPANY.Name = "CMS_LOADCOMPANY"
    Me.CMS_LOADCOMPANY.Size = New System.Drawing.Size(155, 22)
    Me.CMS_LOADCOMPANY.Text = "Load Company"
    '
    'Panel2
    '
    Me.Panel2.BackColor = System.Drawing.Color.SteelBlue
    Me.Panel2.BackgroundImage = Global.IxleLin.My.Resources.Resources.mnuback
    Me.Panel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
    Me.Panel2.Controls.Add(Me.LGroupname)
    Me.Panel2.Controls.Add(Me.LClass)
    Me.Panel2.Controls.Add(Me.TITLELabel)
    Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
    Me.Panel2.Location = New System.Drawing.Point(2, 1)
    Me.Panel2.Name = "Panel2"
    Me.Panel2.Size = New System.Drawing.Size(457, 36)
    Me.Panel2.TabIndex = 10
    '
    'LGroupname
    '
    Me.LGroupname.BackColor = System.Drawing.Color.Transparent
    Me.LGroupname.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.LGroupname.Dock = System.Windows.Forms.DockStyle.Fill
    Me.LGroupname.Font = New System.Drawing.Font("Arial Rounded MT Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LGroupname.ForeColor = System.Drawing.Color.White
    Me.LGroupname.Location = New System.Drawing.Point(120, 0)
    Me.LGroupname.Name = "LGroupname"
    Me.LGroupname.Size = New System.Drawing.Size(337, 36)
    Me.LGroupname.TabIndex = 6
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
    Me.LClass.Size = New System.Drawing.Size(120, 36)
    Me.LClass.TabIndex = 5
    Me.LClass.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'TITLELabel
    '
    Me.TITLELabel.BackColor = System.Drawing.Color.Transparent
    Me.TITLELabel.Dock = System.Windows.Forms.DockStyle.Fill
    Me.TITLELabel.Font = New System.Drawing.Font("Verdana", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TITLELabel.ForeColor = System.Drawing.Color.White
    Me.TITLELabel.Location = New System.Drawing.Point(0, 0)
    Me.TITLELabel.Name = "TITLELabel"
    Me.TITLELabel.Size = New System.Drawing.Size(457, 36)
    Me.TITLELabel.TabIndex = 3
    Me.TITLELabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'Panel3
    '
    Me.Panel3.BackColor = System.Drawing.Color.SteelBlue
    Me.Panel3.BackgroundImage = Global.IxleLin.My.Resources.Resources.mnuback
    Me.Panel3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
    Me.Panel3.Location = New System.Drawing.Point(0, 0)
    Me.Panel3.Name = "Panel3"
    Me.Panel3.Size = New System.Drawing.Size(200, 100)
    Me.Panel3.TabIndex = 0
    '
    'TableLayoutPanel2
    '
    Me.TableLayoutPanel2.BackColor = System.Drawing.Color.Transparent
    Me.TableLayoutPanel2.ColumnCount = 1
    Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
    Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
    Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Right
    Me.TableLayoutPanel2.Location = New System.Drawing.Point(0, 0)
    Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
    Me.TableLayoutPanel2.RowCount = 1
    Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
    Me.TableLayoutPanel2.Size = New System.Drawing.Size(200, 100)
    Me.TableLayoutPanel2.TabIndex = 0
    '
    'Button1
    '
    Me.Button1.AutoSize = True
    Me.Button1.BackColor = System.Drawing.Color.Transparent
    Me.Button1.DialogResult = System.Windows.Forms.DialogResult.Cancel
    Me.Button1.Dock = System.Windows.Forms.DockStyle.Fill
    Me.Button1.FlatAppearance.BorderSize = 0
    Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Button1.ForeColor = System.Drawing.Color.White
    Me.Button1.Location = New System.Drawing.Point(3, 3)
    Me.Button1.Name = "Button1"
    Me.Button1.Size = New System.Drawing.Size(194, 94)
    Me.Button1.TabIndex = 1
    Me.Button1.UseVisualStyleBackColor = False
    '
    'Panel1
    '
    Me.Panel1.BackColor = System.Drawing.SystemColors.ActiveCaption
    Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
    Me.Panel1.Controls.Add(Me.BTNOk)
    Me.Panel1.Controls.Add(Me.BTNCancel)
    Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
    Me.Panel1.Location = New System.Drawing.Point(2, 277)
    Me.Panel1.Name = "Panel1"
    Me.Panel1.Size = New System.Drawing.Size(457, 29)
    Me.Panel1.TabIndex = 7
    '
    'BTNOk
    '
    Me.BTNOk.BackColor = System.Drawing.Color.Transparent
    Me.BTNOk.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.BTNOk.Cursor = System.Windows.Forms.Cursors.Hand
    Me.BTNOk.Dock = System.Windows.Forms.DockStyle.Right
    Me.BTNOk.Font = New System.Drawing.Font("Arial Rounded MT Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.BTNOk.ForeColor = System.Drawing.Color.White
    Me.BTNOk.Location = New System.Drawing.Point(257, 0)
    Me.BTNOk.Name = "BTNOk"
    Me.BTNOk.Size = New System.Drawing.Size(100, 29)
    Me.BTNOk.TabIndex = 4
    Me.BTNOk.Text = "Ok"
    Me.BTNOk.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'BTNCancel
    '
    Me.BTNCancel.BackColor = System.Drawing.Color.Transparent
    Me.BTNCancel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.BTNCancel.Cursor = System.Windows.Forms.Cursors.Hand
    Me.BTNCancel.Dock = System.Windows.Forms.DockStyle.Right
    Me.BTNCancel.Font = New System.Drawing.Font("Arial Rounded MT Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.BTNCancel.ForeColor = System.Drawing.Color.White
    Me.BTNCancel.Location = New System.Drawing.Point(357, 0)
    Me.BTNCancel.Name = "BTNCancel"
    Me.BTNCancel.Size = New System.Drawing.Size(100, 29)
    Me.BTNCancel.TabIndex = 3
    Me.BTNCancel.Text = "Cancel"
    Me.BTNCancel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'TableLayoutPanel1
    '
    Me.TableLayoutPanel1.ColumnCount = 1
    Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
    Me.TableLayoutPanel1.Controls.Add(Me.Panel4, 0, 4)
    Me.TableLayoutPanel1.Controls.Add(Me.Panel10, 0, 3)
    Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
    Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
    Me.TableLayoutPanel1.RowCount = 5
    Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
    Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
    Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
    Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
    Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
    Me.TableLayoutPanel1.Size = New System.Drawing.Size(200, 100)
    Me.TableLayoutPanel1.TabIndex = 0
    '
    'Panel4
    '
    Me.Panel4.Location = New System.Drawing.Point(3, 83)
    Me.Panel4.Name = "Panel4"
    Me.Panel4.Size = New System.Drawing.Size(194, 14)
    Me.Panel4.TabIndex = 0
    '
    'Panel10
    '
    Me.Panel10.Location = New System.Drawing.Point(3, 63)
    Me.Panel10.Name = "Panel10"
    Me.Panel10.Size = New System.Drawing.Size(194, 14)
    Me.Panel10.TabIndex = 1
    '
    'Panel11
    '
    Me.Panel11.Location = New System.Drawing.Point(0, 0)
    Me.Panel11.Name = "Panel11"
    Me.Panel11.Size = New System.Drawing.Size(200, 100)
    Me.Panel11.TabIndex = 0
    '
    'BodyPNL
    '
    Me.BodyPNL.BackColor = System.Drawing.Color.White
    Me.BodyPNL.Controls.Add(Me.TableLayoutPanel4)
    Me.BodyPNL.Dock = System.Windows.Forms.DockStyle.Fill
    Me.BodyPNL.Location = New System.Drawing.Point(2, 37)
    Me.BodyPNL.Name = "BodyPNL"
    Me.BodyPNL.Size = New System.Drawing.Size(457, 240)
    Me.BodyPNL.TabIndex = 11
    '
    'TableLayoutPanel4
    '
    Me.TableLayoutPanel4.ColumnCount = 1
    Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
    Me.TableLayoutPanel4.Controls.Add(Me.Panel14, 0, 1)
    Me.TableLayoutPanel4.Controls.Add(Me.Panel13, 0, 6)
    Me.TableLayoutPanel4.Controls.Add(Me.Panel9, 0, 4)
    Me.TableLayoutPanel4.Controls.Add(Me.Panel7, 0, 2)
    Me.TableLayoutPanel4.Controls.Add(Me.Panel5, 0, 0)
    Me.TableLayoutPanel4.Controls.Add(Me.Panel8, 0, 3)
    Me.TableLayoutPanel4.Controls.Add(Me.Panel12, 0, 5)
    Me.TableLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Fill
    Me.TableLayoutPanel4.Location = New System.Drawing.Point(0, 0)
    Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
    Me.TableLayoutPanel4.RowCount = 7
    Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.2851!))
    Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28939!))
    Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.2851!))
    Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.2851!))
    Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.2851!))
    Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.2851!))
    Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.2851!))
    Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
    Me.TableLayoutPanel4.Size = New System.Drawing.Size(457, 240)
    Me.TableLayoutPanel4.TabIndex = 1
    '
    'Panel14
    '
    Me.Panel14.Controls.Add(Me.Drivertxt)
    Me.Panel14.Controls.Add(Me.Label8)
    Me.Panel14.Dock = System.Windows.Forms.DockStyle.Fill
    Me.Panel14.Location = New System.Drawing.Point(3, 37)
    Me.Panel14.Name = "Panel14"
    Me.Panel14.Size = New System.Drawing.Size(451, 28)
    Me.Panel14.TabIndex = 1
    '
    'Drivertxt
    '
    Me.Drivertxt.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
    Me.Drivertxt.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
    Me.Drivertxt.BackColor = System.Drawing.Color.White
    Me.Drivertxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Drivertxt.Dock = System.Windows.Forms.DockStyle.Fill
    Me.Drivertxt.Font = New System.Drawing.Font("Arial Rounded MT Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Drivertxt.Location = New System.Drawing.Point(117, 0)
    Me.Drivertxt.Name = "Drivertxt"
    Me.Drivertxt.ReadOnly = True
    Me.Drivertxt.Size = New System.Drawing.Size(334, 26)
    Me.Drivertxt.TabIndex = 15
    '
    'Label8
    '
    Me.Label8.Dock = System.Windows.Forms.DockStyle.Left
    Me.Label8.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label8.Location = New System.Drawing.Point(0, 0)
    Me.Label8.Name = "Label8"
    Me.Label8.Size = New System.Drawing.Size(117, 28)
    Me.Label8.TabIndex = 14
    Me.Label8.Text = "Driver"
    Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'Panel13
    '
    Me.Panel13.Controls.Add(Me.Busfortxt)
    Me.Panel13.Controls.Add(Me.Label7)
    Me.Panel13.Dock = System.Windows.Forms.DockStyle.Fill
    Me.Panel13.Location = New System.Drawing.Point(3, 207)
    Me.Panel13.Name = "Panel13"
    Me.Panel13.Size = New System.Drawing.Size(451, 30)
    Me.Panel13.TabIndex = 7
    '
    'Busfortxt
    '
    Me.Busfortxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Busfortxt.Dock = System.Windows.Forms.DockStyle.Fill
    Me.Busfortxt.Font = New System.Drawing.Font("Arial Rounded MT Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Busfortxt.Location = New System.Drawing.Point(117, 0)
    Me.Busfortxt.Name = "Busfortxt"
    Me.Busfortxt.Size = New System.Drawing.Size(334, 26)
    Me.Busfortxt.TabIndex = 15
    '
    'Label7
    '
    Me.Label7.Dock = System.Windows.Forms.DockStyle.Left
    Me.Label7.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label7.Location = New System.Drawing.Point(0, 0)
    Me.Label7.Name = "Label7"
    Me.Label7.Size = New System.Drawing.Size(117, 30)
    Me.Label7.TabIndex = 14
    Me.Label7.Text = "Busfor"
    Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'Panel9
    '
    Me.Panel9.Controls.Add(Me.FCDateTxt)
    Me.Panel9.Controls.Add(Me.Label5)
    Me.Panel9.Dock = System.Windows.Forms.DockStyle.Fill
    Me.Panel9.Location = New System.Drawing.Point(3, 139)
    Me.Panel9.Name = "Panel9"
    Me.Panel9.Size = New System.Drawing.Size(451, 28)
    Me.Panel9.TabIndex = 5
    '
    'FCDateTxt
    '
    Me.FCDateTxt.BackColor = System.Drawing.Color.White
    Me.FCDateTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.FCDateTxt.Dock = System.Windows.Forms.DockStyle.Fill
    Me.FCDateTxt.Font = New System.Drawing.Font("Arial Rounded MT Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.FCDateTxt.Location = New System.Drawing.Point(117, 0)
    Me.FCDateTxt.Name = "FCDateTxt"
    Me.FCDateTxt.ReadOnly = True
    Me.FCDateTxt.Size = New System.Drawing.Size(334, 26)
    Me.FCDateTxt.TabIndex = 15
    '
    'Label5
    '
    Me.Label5.Dock = System.Windows.Forms.DockStyle.Left
    Me.Label5.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label5.Location = New System.Drawing.Point(0, 0)
    Me.Label5.Name = "Label5"
    Me.Label5.Size = New System.Drawing.Size(117, 28)
    Me.Label5.TabIndex = 14
    Me.Label5.Text = "FCDate"
    Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'Panel7
    '
    Me.Panel7.Controls.Add(Me.Conductortxt)
    Me.Panel7.Controls.Add(Me.Label3)
    Me.Panel7.Dock = System.Windows.Forms.DockStyle.Fill
    Me.Panel7.Location = New System.Drawing.Point(3, 71)
    Me.Panel7.Name = "Panel7"
    Me.Panel7.Size = New System.Drawing.Size(451, 28)
    Me.Panel7.TabIndex = 3
    '
    'Conductortxt
    '
    Me.Conductortxt.BackColor = System.Drawing.Color.White
    Me.Conductortxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Conductortxt.Dock = System.Windows.Forms.DockStyle.Fill
    Me.Conductortxt.Font = New System.Drawing.Font("Arial Rounded MT Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Conductortxt.Location = New System.Drawing.Point(117, 0)
    Me.Conductortxt.Name = "Conductortxt"
    Me.Conductortxt.ReadOnly = True
    Me.Conductortxt.Size = New System.Drawing.Size(334, 26)
    Me.Conductortxt.TabIndex = 15
    '
    'Label3
    '
    Me.Label3.Dock = System.Windows.Forms.DockStyle.Left
    Me.Label3.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label3.Location = New System.Drawing.Point(0, 0)
    Me.Label3.Name = "Label3"
    Me.Label3.Size = New System.Drawing.Size(117, 28)
    Me.Label3.TabIndex = 14
    Me.Label3.Text = "Conductor"
    Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'Panel5
    '
    Me.Panel5.Controls.Add(Me.Nametxt)
    Me.Panel5.Controls.Add(Me.Label2)
    Me.Panel5.Dock = System.Windows.Forms.DockStyle.Fill
    Me.Panel5.Location = New System.Drawing.Point(3, 3)
    Me.Panel5.Name = "Panel5"
    Me.Panel5.Size = New System.Drawing.Size(451, 28)
    Me.Panel5.TabIndex = 0
    '
    'Nametxt
    '
    Me.Nametxt.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
    Me.Nametxt.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
    Me.Nametxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Nametxt.Dock = System.Windows.Forms.DockStyle.Fill
    Me.Nametxt.Font = New System.Drawing.Font("Arial Rounded MT Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Nametxt.Location = New System.Drawing.Point(117, 0)
    Me.Nametxt.Name = "Nametxt"
    Me.Nametxt.Size = New System.Drawing.Size(334, 26)
    Me.Nametxt.TabIndex = 15
    '
    'Label2
    '
    Me.Label2.Dock = System.Windows.Forms.DockStyle.Left
    Me.Label2.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label2.Location = New System.Drawing.Point(0, 0)
    Me.Label2.Name = "Label2"
    Me.Label2.Size = New System.Drawing.Size(117, 28)
    Me.Label2.TabIndex = 0
    Me.Label2.Text = "BusName"
    Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'Panel8
    '
    Me.Panel8.Controls.Add(Me.BusNoTxt)
    Me.Panel8.Controls.Add(Me.Label4)
    Me.Panel8.Dock = System.Windows.Forms.DockStyle.Fill
    Me.Panel8.Location = New System.Drawing.Point(3, 105)
    Me.Panel8.Name = "Panel8"
    Me.Panel8.Size = New System.Drawing.Size(451, 28)
    Me.Panel8.TabIndex = 4
    '
    'BusNoTxt
    '
    Me.BusNoTxt.BackColor = System.Drawing.Color.White
    Me.BusNoTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.BusNoTxt.Dock = System.Windows.Forms.DockStyle.Fill
    Me.BusNoTxt.Font = New System.Drawing.Font("Arial Rounded MT Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.BusNoTxt.Location = New System.Drawing.Point(117, 0)
    Me.BusNoTxt.Name = "BusNoTxt"
    Me.BusNoTxt.Size = New System.Drawing.Size(334, 26)
    Me.BusNoTxt.TabIndex = 15
    '
    'Label4
    '
    Me.Label4.Dock = System.Windows.Forms.DockStyle.Left
    Me.Label4.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label4.Location = New System.Drawing.Point(0, 0)
    Me.Label4.Name = "Label4"
    Me.Label4.Size = New System.Drawing.Size(117, 28)
    Me.Label4.TabIndex = 14
    Me.Label4.Text = "BusNo"
    Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'Panel12
    '
    Me.Panel12.Controls.Add(Me.TotalSeatTxt)
    Me.Panel12.Controls.Add(Me.Label6)
    Me.Panel12.Dock = System.Windows.Forms.DockStyle.Fill
    Me.Panel12.Location = New System.Drawing.Point(3, 173)
    Me.Panel12.Name = "Panel12"
    Me.Panel12.Size = New System.Drawing.Size(451, 28)
    Me.Panel12.TabIndex = 6
    '
    'TotalSeatTxt
    '
    Me.TotalSeatTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.TotalSeatTxt.Dock = System.Windows.Forms.DockStyle.Fill
    Me.TotalSeatTxt.Font = New System.Drawing.Font("Arial Rounded MT Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TotalSeatTxt.Location = New System.Drawing.Point(117, 0)
    Me.TotalSeatTxt.Name = "TotalSeatTxt"
    Me.TotalSeatTxt.Size = New System.Drawing.Size(334, 26)
    Me.TotalSeatTxt.TabIndex = 15
    '
    'Label6
    '
    Me.Label6.Dock = System.Windows.Forms.DockStyle.Left
    Me.Label6.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label6.Location = New System.Drawing.Point(0, 0)
    Me.Label6.Name = "Label6"
    Me.Label6.Size = New System.Drawing.Size(117, 28)
    Me.Label6.TabIndex = 14
    Me.Label6.Text = "Totalseat"
    Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'frmADDBUS
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.BackColor = System.Drawing.Color.LightBlue
    Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
    Me.CancelButton = Me.Button1
    Me.ClientSize = New System.Drawing.Size(461, 308)
    Me.Controls.Add(Me.BodyPNL)
    Me.Controls.Add(Me.Panel2)
    Me.Controls.Add(Me.Panel1)
    Me.DoubleBuffered = True
    Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
    Me.MaximizeBox = False
    Me.MinimizeBox = False
    Me.Name = "frmADDBUS"
    Me.Padding = New System.Windows.Forms.Padding(2, 1, 2, 2)
    Me.ShowInTaskbar = False
    Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
    Me.CMS_Server.ResumeLayout(False)
    Me.CMS_Company.ResumeLayout(False)
    Me.Panel2.ResumeLayout(False)
    Me.Panel1.ResumeLayout(False)
    Me.TableLayoutPanel1.ResumeLayout(False)
    Me.BodyPNL.ResumeLayout(False)
    Me.TableLayoutPanel4.ResumeLayout(False)
    Me.Panel14.ResumeLayout(False)
    Me.Panel14.PerformLayout()
    Me.Panel13.ResumeLayout(False)
    Me.Panel13.PerformLayout()
    Me.Panel9.ResumeLayout(False)
    Me.Panel9.PerformLayout()
    Me.Panel7.ResumeLayout(False)
    Me.Panel7.PerformLayout()
    Me.Panel5.ResumeLayout(False)
    Me.Panel5.PerformLayout()
    Me.Panel8.ResumeLayout(False)
    Me.Panel8.PerformLayout()
    Me.Panel12.ResumeLayout(False)
    Me.Panel12.PerformLayout()
    Me.ResumeLayout(False)

  End Sub
  Friend WithEvents CMS_Company As System.Windows.Forms.ContextMenuStrip
  Friend WithEvents CMS_LOADCOMPANY As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents CMS_Server As System.Windows.Forms.ContextMenuStrip
  Friend WithEvents CMS_LOADSERVER As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents BW1 As System.ComponentModel.BackgroundWorker
  Friend WithEvents Timer1 As System.Windows.Forms.Timer
  Friend WithEvents Panel2 As System.Windows.Forms.Panel
  Friend WithEvents Panel3 As System.Windows.Forms.Panel
  Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
  Friend WithEvents Button1 As System.Windows.Forms.Button
  Friend WithEvents Panel1 As System.Windows.Forms.Panel
  Friend WithEvents TITLELabel As System.Windows.Forms.Label
  Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
  Friend WithEvents Panel4 As System.Windows.Forms.Panel
  Friend WithEvents Panel10 As System.Windows.Forms.Panel
  Friend WithEvents Panel11 As System.Windows.Forms.Panel
  Friend WithEvents BodyPNL As System.Windows.Forms.Panel
  Friend WithEvents BTNOk As System.Windows.Forms.Label
  Friend WithEvents BTNCancel As System.Windows.Forms.Label
  Friend WithEvents TableLayoutPanel4 As System.Windows.Forms.TableLayoutPanel
  Friend WithEvents Panel7 As System.Windows.Forms.Panel
  Friend WithEvents Conductortxt As System.Windows.Forms.TextBox
  Friend WithEvents Label3 As System.Windows.Forms.Label
  Friend WithEvents Panel5 As System.Windows.Forms.Panel
  Friend WithEvents Nametxt As System.Windows.Forms.TextBox
  Friend WithEvents Label2 As System.Windows.Forms.Label
  Friend WithEvents Panel9 As System.Windows.Forms.Panel
  Friend WithEvents FCDateTxt As System.Windows.Forms.TextBox
  Friend WithEvents Label5 As System.Windows.Forms.Label
  Friend WithEvents Panel8 As System.Windows.Forms.Panel
  Friend WithEvents BusNoTxt As System.Windows.Forms.TextBox
  Friend WithEvents Label4 As System.Windows.Forms.Label
  Friend WithEvents Panel13 As System.Windows.Forms.Panel
  Friend WithEvents Busfortxt As System.Windows.Forms.TextBox
  Friend WithEvents Label7 As System.Windows.Forms.Label
  Friend WithEvents Panel12 As System.Windows.Forms.Panel
  Friend WithEvents TotalSeatTxt As System.Windows.Forms.TextBox
  Friend WithEvents Label6 As System.Windows.Forms.Label
  Friend WithEvents Panel14 As System.Windows.Forms.Panel
  Friend WithEvents Drivertxt As System.Windows.Forms.TextBox
  Friend WithEvents Label8 As System.Windows.Forms.Label
  Friend WithEvents LGroupname As System.Windows.Forms.Label
  Friend WithEvents LClass As System.Windows.Forms.Label
End Class
