Partial Class frmSTUDENTDATA
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Incometxt = New System.Windows.Forms.TextBox
        Me.Label57 = New System.Windows.Forms.Label
        Me.aadhartxt = New System.Windows.Forms.TextBox
        Me.Label56 = New System.Windows.Forms.Label
        Me.LinkLabel9 = New System.Windows.Forms.LinkLabel
        Me.BTNOk = New System.Windows.Forms.LinkLabel
        Me.BTNCancel = New System.Windows.Forms.LinkLabel
        Me.Studytxt = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.BodyPNL = New System.Windows.Forms.Panel
        Me.EMIStxt = New System.Windows.Forms.TextBox
        Me.CertificateNotxt = New System.Windows.Forms.TextBox
        Me.TMRCodeNotxt = New System.Windows.Forms.TextBox
        Me.Registernotxt = New System.Windows.Forms.TextBox
        Me.Vocationaltxt = New System.Windows.Forms.TextBox
        Me.Label43 = New System.Windows.Forms.Label
        Me.Generaltxt = New System.Windows.Forms.TextBox
        Me.Label42 = New System.Windows.Forms.Label
        Me.Identity2Markstxt = New System.Windows.Forms.TextBox
        Me.Label38 = New System.Windows.Forms.Label
        Me.TImage = New System.Windows.Forms.PictureBox
        Me.Othertransporttxt = New System.Windows.Forms.TextBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.Citytxt = New System.Windows.Forms.TextBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.BCertificatechk = New System.Windows.Forms.CheckBox
        Me.CCertificatechk = New System.Windows.Forms.CheckBox
        Me.Marksheetchk = New System.Windows.Forms.CheckBox
        Me.TCChk = New System.Windows.Forms.CheckBox
        Me.Coursedetails1txt = New System.Windows.Forms.TextBox
        Me.Course1txt = New System.Windows.Forms.TextBox
        Me.Marksinfotxt = New System.Windows.Forms.TextBox
        Me.Mediumtxt = New System.Windows.Forms.TextBox
        Me.Firstlanguagetxt = New System.Windows.Forms.TextBox
        Me.GraduateTxt = New System.Windows.Forms.TextBox
        Me.Scholarshiptxt = New System.Windows.Forms.TextBox
        Me.Promotetxt = New System.Windows.Forms.TextBox
        Me.TCIssuedtxt = New System.Windows.Forms.TextBox
        Me.TCAppliedtxt = New System.Windows.Forms.TextBox
        Me.Conducttxt = New System.Windows.Forms.TextBox
        Me.Releavedatetxt = New System.Windows.Forms.TextBox
        Me.Releaveclasstxt = New System.Windows.Forms.TextBox
        Me.Religiontxt = New System.Windows.Forms.TextBox
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Subcastetxt = New System.Windows.Forms.TextBox
        Me.Castetxt = New System.Windows.Forms.TextBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.Identity1Markstxt = New System.Windows.Forms.TextBox
        Me.Physicalstatustxt = New System.Windows.Forms.TextBox
        Me.MailIDTxt = New System.Windows.Forms.TextBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Permanentaddresstxt = New System.Windows.Forms.TextBox
        Me.PerAddress = New System.Windows.Forms.Label
        Me.Presentaddresstxt = New System.Windows.Forms.TextBox
        Me.DOBTxt = New System.Windows.Forms.TextBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.Motherdetailstxt = New System.Windows.Forms.TextBox
        Me.Mothertxt = New System.Windows.Forms.TextBox
        Me.Fatherdetailstxt = New System.Windows.Forms.TextBox
        Me.Bloodtxt = New System.Windows.Forms.TextBox
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Fathertxt = New System.Windows.Forms.TextBox
        Me.Label36 = New System.Windows.Forms.Label
        Me.Phonetxt = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.LinkLabel3 = New System.Windows.Forms.LinkLabel
        Me.hostelroomtxt = New System.Windows.Forms.TextBox
        Me.hosteljoindatetxt = New System.Windows.Forms.TextBox
        Me.Busjoindatetxt = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.hostelchk = New System.Windows.Forms.CheckBox
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Tamilnametxt = New IxleLin.Tamiltxt
        Me.Label39 = New System.Windows.Forms.Label
        Me.AdmissionClass = New System.Windows.Forms.TextBox
        Me.Label37 = New System.Windows.Forms.Label
        Me.busroutetxt = New System.Windows.Forms.TextBox
        Me.buschk = New System.Windows.Forms.CheckBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Gendertxt = New System.Windows.Forms.TextBox
        Me.ADatetxt = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Rollnotxt = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Nametxt = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Admissiontxt = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.LinkLabel5 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel7 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel8 = New System.Windows.Forms.LinkLabel
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.LinkLabel4 = New System.Windows.Forms.LinkLabel
        Me.Label19 = New System.Windows.Forms.Label
        Me.LinkLabel6 = New System.Windows.Forms.LinkLabel
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.TableLayoutPanel6 = New System.Windows.Forms.TableLayoutPanel
        Me.Panel16 = New System.Windows.Forms.Panel
        Me.TextBox11 = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.Panel17 = New System.Windows.Forms.Panel
        Me.TextBox12 = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.Panel18 = New System.Windows.Forms.Panel
        Me.TextBox13 = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.TableLayoutPanel7 = New System.Windows.Forms.TableLayoutPanel
        Me.Panel19 = New System.Windows.Forms.Panel
        Me.TextBox14 = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.Panel20 = New System.Windows.Forms.Panel
        Me.TextBox15 = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.Panel21 = New System.Windows.Forms.Panel
        Me.TextBox16 = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Label54 = New System.Windows.Forms.Label
        Me.LQuota = New System.Windows.Forms.Label
        Me.LSection = New System.Windows.Forms.Label
        Me.Accademicyeartxt = New System.Windows.Forms.Label
        Me.LClass = New System.Windows.Forms.Label
        Me.LID = New System.Windows.Forms.Label
        Me.SerialNO = New System.Windows.Forms.Label
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Panel1.SuspendLayout()
        Me.BodyPNL.SuspendLayout()
        CType(Me.TImage, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel6.SuspendLayout()
        Me.Panel16.SuspendLayout()
        Me.Panel17.SuspendLayout()
        Me.Panel18.SuspendLayout()
        Me.TableLayoutPanel7.SuspendLayout()
        Me.Panel19.SuspendLayout()
        Me.Panel20.SuspendLayout()
        Me.Panel21.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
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
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.Window
        Me.Panel1.BackgroundImage = My.Resources.Resources.mnu_dark
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel1.Controls.Add(Me.Incometxt)
        Me.Panel1.Controls.Add(Me.Label57)
        Me.Panel1.Controls.Add(Me.aadhartxt)
        Me.Panel1.Controls.Add(Me.Label56)
        Me.Panel1.Controls.Add(Me.LinkLabel9)
        Me.Panel1.Controls.Add(Me.BTNOk)
        Me.Panel1.Controls.Add(Me.BTNCancel)
        Me.Panel1.Controls.Add(Me.Studytxt)
        Me.Panel1.Controls.Add(Me.Label17)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(2, 633)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(833, 27)
        Me.Panel1.TabIndex = 7
        '
        'Incometxt
        '
        Me.Incometxt.AutoCompleteCustomSource.AddRange(New String() {"ORDINARY", "BRILLIANT", "SLOW LEARNER", "SPORTS"})
        Me.Incometxt.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Incometxt.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.FileSystem
        Me.Incometxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Incometxt.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Incometxt.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Incometxt.Location = New System.Drawing.Point(404, 0)
        Me.Incometxt.Name = "Incometxt"
        Me.Incometxt.Size = New System.Drawing.Size(129, 23)
        Me.Incometxt.TabIndex = 20
        '
        'Label57
        '
        Me.Label57.BackColor = System.Drawing.Color.Transparent
        Me.Label57.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label57.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.Location = New System.Drawing.Point(349, 0)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(55, 27)
        Me.Label57.TabIndex = 19
        Me.Label57.Text = "Income"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'aadhartxt
        '
        Me.aadhartxt.AutoCompleteCustomSource.AddRange(New String() {"ORDINARY", "BRILLIANT", "SLOW LEARNER", "SPORTS"})
        Me.aadhartxt.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.aadhartxt.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.FileSystem
        Me.aadhartxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.aadhartxt.Dock = System.Windows.Forms.DockStyle.Left
        Me.aadhartxt.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aadhartxt.Location = New System.Drawing.Point(256, 0)
        Me.aadhartxt.Name = "aadhartxt"
        Me.aadhartxt.Size = New System.Drawing.Size(93, 23)
        Me.aadhartxt.TabIndex = 18
        '
        'Label56
        '
        Me.Label56.BackColor = System.Drawing.Color.Transparent
        Me.Label56.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label56.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.Location = New System.Drawing.Point(176, 0)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(80, 27)
        Me.Label56.TabIndex = 17
        Me.Label56.Text = "Aadhar No"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LinkLabel9
        '
        Me.LinkLabel9.BackColor = System.Drawing.Color.Transparent
        Me.LinkLabel9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LinkLabel9.Dock = System.Windows.Forms.DockStyle.Right
        Me.LinkLabel9.Font = New System.Drawing.Font("Arial Rounded MT Bold", 11.25!)
        Me.LinkLabel9.ForeColor = System.Drawing.Color.DeepPink
        Me.LinkLabel9.Location = New System.Drawing.Point(533, 0)
        Me.LinkLabel9.Name = "LinkLabel9"
        Me.LinkLabel9.Size = New System.Drawing.Size(100, 27)
        Me.LinkLabel9.TabIndex = 4
        Me.LinkLabel9.TabStop = True
        Me.LinkLabel9.Text = "Delete"
        Me.LinkLabel9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BTNOk
        '
        Me.BTNOk.BackColor = System.Drawing.Color.Transparent
        Me.BTNOk.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BTNOk.Dock = System.Windows.Forms.DockStyle.Right
        Me.BTNOk.Font = New System.Drawing.Font("Arial Rounded MT Bold", 11.25!)
        Me.BTNOk.ForeColor = System.Drawing.Color.DeepPink
        Me.BTNOk.Location = New System.Drawing.Point(633, 0)
        Me.BTNOk.Name = "BTNOk"
        Me.BTNOk.Size = New System.Drawing.Size(100, 27)
        Me.BTNOk.TabIndex = 1
        Me.BTNOk.TabStop = True
        Me.BTNOk.Text = "Save"
        Me.BTNOk.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BTNCancel
        '
        Me.BTNCancel.BackColor = System.Drawing.Color.Transparent
        Me.BTNCancel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BTNCancel.Dock = System.Windows.Forms.DockStyle.Right
        Me.BTNCancel.Font = New System.Drawing.Font("Arial Rounded MT Bold", 11.25!)
        Me.BTNCancel.ForeColor = System.Drawing.Color.DeepPink
        Me.BTNCancel.Location = New System.Drawing.Point(733, 0)
        Me.BTNCancel.Name = "BTNCancel"
        Me.BTNCancel.Size = New System.Drawing.Size(100, 27)
        Me.BTNCancel.TabIndex = 2
        Me.BTNCancel.TabStop = True
        Me.BTNCancel.Text = "Cancel"
        Me.BTNCancel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Studytxt
        '
        Me.Studytxt.AutoCompleteCustomSource.AddRange(New String() {"ORDINARY", "BRILLIANT", "SLOW LEARNER", "SPORTS"})
        Me.Studytxt.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Studytxt.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.Studytxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Studytxt.Dock = System.Windows.Forms.DockStyle.Left
        Me.Studytxt.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Studytxt.Location = New System.Drawing.Point(65, 0)
        Me.Studytxt.Name = "Studytxt"
        Me.Studytxt.Size = New System.Drawing.Size(111, 23)
        Me.Studytxt.TabIndex = 0
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label17.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(0, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(65, 27)
        Me.Label17.TabIndex = 14
        Me.Label17.Text = "Remarks"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BodyPNL
        '
        Me.BodyPNL.BackColor = System.Drawing.Color.Transparent
        Me.BodyPNL.Controls.Add(Me.EMIStxt)
        Me.BodyPNL.Controls.Add(Me.CertificateNotxt)
        Me.BodyPNL.Controls.Add(Me.TMRCodeNotxt)
        Me.BodyPNL.Controls.Add(Me.Registernotxt)
        Me.BodyPNL.Controls.Add(Me.Vocationaltxt)
        Me.BodyPNL.Controls.Add(Me.Label43)
        Me.BodyPNL.Controls.Add(Me.Generaltxt)
        Me.BodyPNL.Controls.Add(Me.Label42)
        Me.BodyPNL.Controls.Add(Me.Identity2Markstxt)
        Me.BodyPNL.Controls.Add(Me.Label38)
        Me.BodyPNL.Controls.Add(Me.TImage)
        Me.BodyPNL.Controls.Add(Me.Othertransporttxt)
        Me.BodyPNL.Controls.Add(Me.Label28)
        Me.BodyPNL.Controls.Add(Me.Citytxt)
        Me.BodyPNL.Controls.Add(Me.Label20)
        Me.BodyPNL.Controls.Add(Me.BCertificatechk)
        Me.BodyPNL.Controls.Add(Me.CCertificatechk)
        Me.BodyPNL.Controls.Add(Me.Marksheetchk)
        Me.BodyPNL.Controls.Add(Me.TCChk)
        Me.BodyPNL.Controls.Add(Me.Coursedetails1txt)
        Me.BodyPNL.Controls.Add(Me.Course1txt)
        Me.BodyPNL.Controls.Add(Me.Marksinfotxt)
        Me.BodyPNL.Controls.Add(Me.Mediumtxt)
        Me.BodyPNL.Controls.Add(Me.Firstlanguagetxt)
        Me.BodyPNL.Controls.Add(Me.GraduateTxt)
        Me.BodyPNL.Controls.Add(Me.Scholarshiptxt)
        Me.BodyPNL.Controls.Add(Me.Promotetxt)
        Me.BodyPNL.Controls.Add(Me.TCIssuedtxt)
        Me.BodyPNL.Controls.Add(Me.TCAppliedtxt)
        Me.BodyPNL.Controls.Add(Me.Conducttxt)
        Me.BodyPNL.Controls.Add(Me.Releavedatetxt)
        Me.BodyPNL.Controls.Add(Me.Releaveclasstxt)
        Me.BodyPNL.Controls.Add(Me.Religiontxt)
        Me.BodyPNL.Controls.Add(Me.Label41)
        Me.BodyPNL.Controls.Add(Me.Label25)
        Me.BodyPNL.Controls.Add(Me.Subcastetxt)
        Me.BodyPNL.Controls.Add(Me.Castetxt)
        Me.BodyPNL.Controls.Add(Me.Label26)
        Me.BodyPNL.Controls.Add(Me.Identity1Markstxt)
        Me.BodyPNL.Controls.Add(Me.Physicalstatustxt)
        Me.BodyPNL.Controls.Add(Me.MailIDTxt)
        Me.BodyPNL.Controls.Add(Me.Label21)
        Me.BodyPNL.Controls.Add(Me.Label23)
        Me.BodyPNL.Controls.Add(Me.Permanentaddresstxt)
        Me.BodyPNL.Controls.Add(Me.PerAddress)
        Me.BodyPNL.Controls.Add(Me.Presentaddresstxt)
        Me.BodyPNL.Controls.Add(Me.DOBTxt)
        Me.BodyPNL.Controls.Add(Me.Label24)
        Me.BodyPNL.Controls.Add(Me.Motherdetailstxt)
        Me.BodyPNL.Controls.Add(Me.Mothertxt)
        Me.BodyPNL.Controls.Add(Me.Fatherdetailstxt)
        Me.BodyPNL.Controls.Add(Me.Bloodtxt)
        Me.BodyPNL.Controls.Add(Me.Label29)
        Me.BodyPNL.Controls.Add(Me.Label22)
        Me.BodyPNL.Controls.Add(Me.Fathertxt)
        Me.BodyPNL.Controls.Add(Me.Label36)
        Me.BodyPNL.Controls.Add(Me.Phonetxt)
        Me.BodyPNL.Controls.Add(Me.Label7)
        Me.BodyPNL.Controls.Add(Me.LinkLabel3)
        Me.BodyPNL.Controls.Add(Me.hostelroomtxt)
        Me.BodyPNL.Controls.Add(Me.hosteljoindatetxt)
        Me.BodyPNL.Controls.Add(Me.Busjoindatetxt)
        Me.BodyPNL.Controls.Add(Me.Label6)
        Me.BodyPNL.Controls.Add(Me.hostelchk)
        Me.BodyPNL.Controls.Add(Me.LinkLabel2)
        Me.BodyPNL.Controls.Add(Me.Label10)
        Me.BodyPNL.Controls.Add(Me.Label9)
        Me.BodyPNL.Controls.Add(Me.Tamilnametxt)
        Me.BodyPNL.Controls.Add(Me.Label39)
        Me.BodyPNL.Controls.Add(Me.AdmissionClass)
        Me.BodyPNL.Controls.Add(Me.Label37)
        Me.BodyPNL.Controls.Add(Me.busroutetxt)
        Me.BodyPNL.Controls.Add(Me.buschk)
        Me.BodyPNL.Controls.Add(Me.Label8)
        Me.BodyPNL.Controls.Add(Me.Gendertxt)
        Me.BodyPNL.Controls.Add(Me.ADatetxt)
        Me.BodyPNL.Controls.Add(Me.Label5)
        Me.BodyPNL.Controls.Add(Me.Rollnotxt)
        Me.BodyPNL.Controls.Add(Me.Label4)
        Me.BodyPNL.Controls.Add(Me.Nametxt)
        Me.BodyPNL.Controls.Add(Me.Label3)
        Me.BodyPNL.Controls.Add(Me.Admissiontxt)
        Me.BodyPNL.Controls.Add(Me.Label1)
        Me.BodyPNL.Controls.Add(Me.Label2)
        Me.BodyPNL.Controls.Add(Me.LinkLabel1)
        Me.BodyPNL.Controls.Add(Me.Label40)
        Me.BodyPNL.Controls.Add(Me.Label51)
        Me.BodyPNL.Controls.Add(Me.Label47)
        Me.BodyPNL.Controls.Add(Me.Label45)
        Me.BodyPNL.Controls.Add(Me.Label52)
        Me.BodyPNL.Controls.Add(Me.Label44)
        Me.BodyPNL.Controls.Add(Me.Label34)
        Me.BodyPNL.Controls.Add(Me.Label33)
        Me.BodyPNL.Controls.Add(Me.Label27)
        Me.BodyPNL.Controls.Add(Me.LinkLabel5)
        Me.BodyPNL.Controls.Add(Me.LinkLabel7)
        Me.BodyPNL.Controls.Add(Me.LinkLabel8)
        Me.BodyPNL.Controls.Add(Me.Label46)
        Me.BodyPNL.Controls.Add(Me.Label32)
        Me.BodyPNL.Controls.Add(Me.Label30)
        Me.BodyPNL.Controls.Add(Me.Label31)
        Me.BodyPNL.Controls.Add(Me.Label35)
        Me.BodyPNL.Controls.Add(Me.Label18)
        Me.BodyPNL.Controls.Add(Me.LinkLabel4)
        Me.BodyPNL.Controls.Add(Me.Label19)
        Me.BodyPNL.Controls.Add(Me.LinkLabel6)
        Me.BodyPNL.Controls.Add(Me.Label48)
        Me.BodyPNL.Controls.Add(Me.Label49)
        Me.BodyPNL.Controls.Add(Me.Label50)
        Me.BodyPNL.Controls.Add(Me.Label55)
        Me.BodyPNL.Controls.Add(Me.Label53)
        Me.BodyPNL.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BodyPNL.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BodyPNL.Location = New System.Drawing.Point(2, 37)
        Me.BodyPNL.Name = "BodyPNL"
        Me.BodyPNL.Size = New System.Drawing.Size(833, 596)
        Me.BodyPNL.TabIndex = 0
        '
        'EMIStxt
        '
        Me.EMIStxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EMIStxt.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EMIStxt.ForeColor = System.Drawing.Color.DarkGreen
        Me.EMIStxt.Location = New System.Drawing.Point(691, 541)
        Me.EMIStxt.Name = "EMIStxt"
        Me.EMIStxt.Size = New System.Drawing.Size(137, 23)
        Me.EMIStxt.TabIndex = 92
        '
        'CertificateNotxt
        '
        Me.CertificateNotxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CertificateNotxt.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CertificateNotxt.ForeColor = System.Drawing.Color.DarkGreen
        Me.CertificateNotxt.Location = New System.Drawing.Point(706, 497)
        Me.CertificateNotxt.Name = "CertificateNotxt"
        Me.CertificateNotxt.Size = New System.Drawing.Size(121, 23)
        Me.CertificateNotxt.TabIndex = 45
        '
        'TMRCodeNotxt
        '
        Me.TMRCodeNotxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TMRCodeNotxt.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TMRCodeNotxt.ForeColor = System.Drawing.Color.DarkGreen
        Me.TMRCodeNotxt.Location = New System.Drawing.Point(558, 497)
        Me.TMRCodeNotxt.Name = "TMRCodeNotxt"
        Me.TMRCodeNotxt.Size = New System.Drawing.Size(94, 23)
        Me.TMRCodeNotxt.TabIndex = 44
        '
        'Registernotxt
        '
        Me.Registernotxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Registernotxt.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Registernotxt.ForeColor = System.Drawing.Color.DarkGreen
        Me.Registernotxt.Location = New System.Drawing.Point(414, 497)
        Me.Registernotxt.Name = "Registernotxt"
        Me.Registernotxt.Size = New System.Drawing.Size(107, 23)
        Me.Registernotxt.TabIndex = 43
        '
        'Vocationaltxt
        '
        Me.Vocationaltxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Vocationaltxt.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vocationaltxt.ForeColor = System.Drawing.Color.DarkGreen
        Me.Vocationaltxt.Location = New System.Drawing.Point(256, 497)
        Me.Vocationaltxt.Name = "Vocationaltxt"
        Me.Vocationaltxt.Size = New System.Drawing.Size(103, 23)
        Me.Vocationaltxt.TabIndex = 42
        '
        'Label43
        '
        Me.Label43.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(271, 458)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(97, 23)
        Me.Label43.TabIndex = 52
        Me.Label43.Text = "Scholarship"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Generaltxt
        '
        Me.Generaltxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Generaltxt.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Generaltxt.ForeColor = System.Drawing.Color.DarkGreen
        Me.Generaltxt.Location = New System.Drawing.Point(72, 497)
        Me.Generaltxt.Name = "Generaltxt"
        Me.Generaltxt.Size = New System.Drawing.Size(104, 23)
        Me.Generaltxt.TabIndex = 41
        '
        'Label42
        '
        Me.Label42.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(5, 497)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(75, 23)
        Me.Label42.TabIndex = 82
        Me.Label42.Text = "If General"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Identity2Markstxt
        '
        Me.Identity2Markstxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Identity2Markstxt.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Identity2Markstxt.ForeColor = System.Drawing.Color.DarkGreen
        Me.Identity2Markstxt.Location = New System.Drawing.Point(77, 350)
        Me.Identity2Markstxt.Name = "Identity2Markstxt"
        Me.Identity2Markstxt.Size = New System.Drawing.Size(193, 23)
        Me.Identity2Markstxt.TabIndex = 12
        '
        'Label38
        '
        Me.Label38.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(-2, 350)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(90, 23)
        Me.Label38.TabIndex = 80
        Me.Label38.Text = "ii.Ide.Marks"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TImage
        '
        Me.TImage.BackgroundImage = My.Resources.Resources.Login
        Me.TImage.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TImage.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TImage.Location = New System.Drawing.Point(618, 20)
        Me.TImage.Name = "TImage"
        Me.TImage.Size = New System.Drawing.Size(210, 210)
        Me.TImage.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.TImage.TabIndex = 0
        Me.TImage.TabStop = False
        '
        'Othertransporttxt
        '
        Me.Othertransporttxt.AutoCompleteCustomSource.AddRange(New String() {"AUTO", "VAN", "CYCLE", "PARENTS"})
        Me.Othertransporttxt.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Othertransporttxt.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.Othertransporttxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Othertransporttxt.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Othertransporttxt.ForeColor = System.Drawing.Color.DarkGreen
        Me.Othertransporttxt.Location = New System.Drawing.Point(372, 136)
        Me.Othertransporttxt.Name = "Othertransporttxt"
        Me.Othertransporttxt.Size = New System.Drawing.Size(239, 23)
        Me.Othertransporttxt.TabIndex = 22
        '
        'Label28
        '
        Me.Label28.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(270, 132)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(97, 35)
        Me.Label28.TabIndex = 78
        Me.Label28.Text = "Other Transport"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Citytxt
        '
        Me.Citytxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Citytxt.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Citytxt.ForeColor = System.Drawing.Color.DarkGreen
        Me.Citytxt.Location = New System.Drawing.Point(372, 208)
        Me.Citytxt.Name = "Citytxt"
        Me.Citytxt.Size = New System.Drawing.Size(239, 23)
        Me.Citytxt.TabIndex = 24
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(270, 208)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(97, 23)
        Me.Label20.TabIndex = 77
        Me.Label20.Text = "City"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BCertificatechk
        '
        Me.BCertificatechk.AutoSize = True
        Me.BCertificatechk.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BCertificatechk.Location = New System.Drawing.Point(701, 571)
        Me.BCertificatechk.Name = "BCertificatechk"
        Me.BCertificatechk.Size = New System.Drawing.Size(116, 18)
        Me.BCertificatechk.TabIndex = 51
        Me.BCertificatechk.Text = "Birthcertificate"
        Me.BCertificatechk.UseVisualStyleBackColor = True
        '
        'CCertificatechk
        '
        Me.CCertificatechk.AutoSize = True
        Me.CCertificatechk.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CCertificatechk.Location = New System.Drawing.Point(534, 571)
        Me.CCertificatechk.Name = "CCertificatechk"
        Me.CCertificatechk.Size = New System.Drawing.Size(161, 18)
        Me.CCertificatechk.TabIndex = 50
        Me.CCertificatechk.Text = "Community certificate"
        Me.CCertificatechk.UseVisualStyleBackColor = True
        '
        'Marksheetchk
        '
        Me.Marksheetchk.AutoSize = True
        Me.Marksheetchk.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Marksheetchk.Location = New System.Drawing.Point(436, 571)
        Me.Marksheetchk.Name = "Marksheetchk"
        Me.Marksheetchk.Size = New System.Drawing.Size(92, 18)
        Me.Marksheetchk.TabIndex = 49
        Me.Marksheetchk.Text = "Marksheet"
        Me.Marksheetchk.UseVisualStyleBackColor = True
        '
        'TCChk
        '
        Me.TCChk.AutoSize = True
        Me.TCChk.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TCChk.Location = New System.Drawing.Point(388, 571)
        Me.TCChk.Name = "TCChk"
        Me.TCChk.Size = New System.Drawing.Size(42, 18)
        Me.TCChk.TabIndex = 73
        Me.TCChk.Text = "TC"
        Me.TCChk.UseVisualStyleBackColor = True
        '
        'Coursedetails1txt
        '
        Me.Coursedetails1txt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Coursedetails1txt.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Coursedetails1txt.ForeColor = System.Drawing.Color.DarkGreen
        Me.Coursedetails1txt.Location = New System.Drawing.Point(336, 541)
        Me.Coursedetails1txt.Name = "Coursedetails1txt"
        Me.Coursedetails1txt.Size = New System.Drawing.Size(316, 23)
        Me.Coursedetails1txt.TabIndex = 47
        '
        'Course1txt
        '
        Me.Course1txt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Course1txt.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Course1txt.ForeColor = System.Drawing.Color.DarkGreen
        Me.Course1txt.Location = New System.Drawing.Point(74, 542)
        Me.Course1txt.Name = "Course1txt"
        Me.Course1txt.Size = New System.Drawing.Size(196, 23)
        Me.Course1txt.TabIndex = 46
        '
        'Marksinfotxt
        '
        Me.Marksinfotxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Marksinfotxt.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Marksinfotxt.ForeColor = System.Drawing.Color.DarkGreen
        Me.Marksinfotxt.Location = New System.Drawing.Point(74, 569)
        Me.Marksinfotxt.Name = "Marksinfotxt"
        Me.Marksinfotxt.Size = New System.Drawing.Size(308, 23)
        Me.Marksinfotxt.TabIndex = 48
        '
        'Mediumtxt
        '
        Me.Mediumtxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Mediumtxt.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Mediumtxt.ForeColor = System.Drawing.Color.DarkGreen
        Me.Mediumtxt.Location = New System.Drawing.Point(626, 431)
        Me.Mediumtxt.Name = "Mediumtxt"
        Me.Mediumtxt.Size = New System.Drawing.Size(202, 23)
        Me.Mediumtxt.TabIndex = 39
        '
        'Firstlanguagetxt
        '
        Me.Firstlanguagetxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Firstlanguagetxt.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Firstlanguagetxt.ForeColor = System.Drawing.Color.DarkGreen
        Me.Firstlanguagetxt.Location = New System.Drawing.Point(372, 431)
        Me.Firstlanguagetxt.Name = "Firstlanguagetxt"
        Me.Firstlanguagetxt.Size = New System.Drawing.Size(183, 23)
        Me.Firstlanguagetxt.TabIndex = 36
        '
        'GraduateTxt
        '
        Me.GraduateTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GraduateTxt.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GraduateTxt.ForeColor = System.Drawing.Color.DarkGreen
        Me.GraduateTxt.Location = New System.Drawing.Point(626, 458)
        Me.GraduateTxt.Name = "GraduateTxt"
        Me.GraduateTxt.ReadOnly = True
        Me.GraduateTxt.Size = New System.Drawing.Size(202, 23)
        Me.GraduateTxt.TabIndex = 40
        '
        'Scholarshiptxt
        '
        Me.Scholarshiptxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Scholarshiptxt.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Scholarshiptxt.ForeColor = System.Drawing.Color.DarkGreen
        Me.Scholarshiptxt.Location = New System.Drawing.Point(372, 458)
        Me.Scholarshiptxt.Name = "Scholarshiptxt"
        Me.Scholarshiptxt.Size = New System.Drawing.Size(183, 23)
        Me.Scholarshiptxt.TabIndex = 37
        '
        'Promotetxt
        '
        Me.Promotetxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Promotetxt.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Promotetxt.ForeColor = System.Drawing.Color.DarkGreen
        Me.Promotetxt.Location = New System.Drawing.Point(626, 379)
        Me.Promotetxt.Name = "Promotetxt"
        Me.Promotetxt.Size = New System.Drawing.Size(202, 23)
        Me.Promotetxt.TabIndex = 34
        '
        'TCIssuedtxt
        '
        Me.TCIssuedtxt.BackColor = System.Drawing.Color.White
        Me.TCIssuedtxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TCIssuedtxt.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TCIssuedtxt.ForeColor = System.Drawing.Color.DarkGreen
        Me.TCIssuedtxt.Location = New System.Drawing.Point(626, 405)
        Me.TCIssuedtxt.Name = "TCIssuedtxt"
        Me.TCIssuedtxt.ReadOnly = True
        Me.TCIssuedtxt.Size = New System.Drawing.Size(202, 23)
        Me.TCIssuedtxt.TabIndex = 38
        '
        'TCAppliedtxt
        '
        Me.TCAppliedtxt.BackColor = System.Drawing.Color.White
        Me.TCAppliedtxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TCAppliedtxt.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TCAppliedtxt.ForeColor = System.Drawing.Color.DarkGreen
        Me.TCAppliedtxt.Location = New System.Drawing.Point(372, 405)
        Me.TCAppliedtxt.Name = "TCAppliedtxt"
        Me.TCAppliedtxt.ReadOnly = True
        Me.TCAppliedtxt.Size = New System.Drawing.Size(183, 23)
        Me.TCAppliedtxt.TabIndex = 35
        '
        'Conducttxt
        '
        Me.Conducttxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Conducttxt.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Conducttxt.ForeColor = System.Drawing.Color.DarkGreen
        Me.Conducttxt.Location = New System.Drawing.Point(372, 379)
        Me.Conducttxt.Name = "Conducttxt"
        Me.Conducttxt.Size = New System.Drawing.Size(183, 23)
        Me.Conducttxt.TabIndex = 33
        '
        'Releavedatetxt
        '
        Me.Releavedatetxt.BackColor = System.Drawing.Color.White
        Me.Releavedatetxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Releavedatetxt.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Releavedatetxt.ForeColor = System.Drawing.Color.DarkGreen
        Me.Releavedatetxt.Location = New System.Drawing.Point(626, 353)
        Me.Releavedatetxt.Name = "Releavedatetxt"
        Me.Releavedatetxt.ReadOnly = True
        Me.Releavedatetxt.Size = New System.Drawing.Size(202, 23)
        Me.Releavedatetxt.TabIndex = 32
        '
        'Releaveclasstxt
        '
        Me.Releaveclasstxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Releaveclasstxt.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Releaveclasstxt.ForeColor = System.Drawing.Color.DarkGreen
        Me.Releaveclasstxt.Location = New System.Drawing.Point(372, 353)
        Me.Releaveclasstxt.Name = "Releaveclasstxt"
        Me.Releaveclasstxt.Size = New System.Drawing.Size(183, 23)
        Me.Releaveclasstxt.TabIndex = 31
        '
        'Religiontxt
        '
        Me.Religiontxt.AutoCompleteCustomSource.AddRange(New String() {"HINDU", "MUSLIM", "CHRISTIAN", "JAIN"})
        Me.Religiontxt.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Religiontxt.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.Religiontxt.BackColor = System.Drawing.Color.White
        Me.Religiontxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Religiontxt.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Religiontxt.ForeColor = System.Drawing.Color.DarkGreen
        Me.Religiontxt.Location = New System.Drawing.Point(74, 452)
        Me.Religiontxt.Name = "Religiontxt"
        Me.Religiontxt.ReadOnly = True
        Me.Religiontxt.Size = New System.Drawing.Size(196, 23)
        Me.Religiontxt.TabIndex = 15
        '
        'Label41
        '
        Me.Label41.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(3, 425)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(58, 21)
        Me.Label41.TabIndex = 38
        Me.Label41.Text = "Sub "
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(3, 452)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(72, 23)
        Me.Label25.TabIndex = 14
        Me.Label25.Text = "Religion*"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Subcastetxt
        '
        Me.Subcastetxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Subcastetxt.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Subcastetxt.ForeColor = System.Drawing.Color.DarkGreen
        Me.Subcastetxt.Location = New System.Drawing.Point(74, 424)
        Me.Subcastetxt.Name = "Subcastetxt"
        Me.Subcastetxt.Size = New System.Drawing.Size(196, 23)
        Me.Subcastetxt.TabIndex = 14
        '
        'Castetxt
        '
        Me.Castetxt.AutoCompleteCustomSource.AddRange(New String() {"OC", "BC", "MBC", "SC", "ST"})
        Me.Castetxt.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Castetxt.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.Castetxt.BackColor = System.Drawing.Color.White
        Me.Castetxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Castetxt.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Castetxt.ForeColor = System.Drawing.Color.DarkGreen
        Me.Castetxt.Location = New System.Drawing.Point(74, 396)
        Me.Castetxt.Name = "Castetxt"
        Me.Castetxt.ReadOnly = True
        Me.Castetxt.Size = New System.Drawing.Size(196, 23)
        Me.Castetxt.TabIndex = 13
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(3, 397)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(62, 21)
        Me.Label26.TabIndex = 36
        Me.Label26.Text = "Caste"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Identity1Markstxt
        '
        Me.Identity1Markstxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Identity1Markstxt.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Identity1Markstxt.ForeColor = System.Drawing.Color.DarkGreen
        Me.Identity1Markstxt.Location = New System.Drawing.Point(77, 322)
        Me.Identity1Markstxt.Name = "Identity1Markstxt"
        Me.Identity1Markstxt.Size = New System.Drawing.Size(193, 23)
        Me.Identity1Markstxt.TabIndex = 11
        '
        'Physicalstatustxt
        '
        Me.Physicalstatustxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Physicalstatustxt.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Physicalstatustxt.ForeColor = System.Drawing.Color.DarkGreen
        Me.Physicalstatustxt.Location = New System.Drawing.Point(77, 293)
        Me.Physicalstatustxt.Name = "Physicalstatustxt"
        Me.Physicalstatustxt.Size = New System.Drawing.Size(193, 23)
        Me.Physicalstatustxt.TabIndex = 10
        '
        'MailIDTxt
        '
        Me.MailIDTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MailIDTxt.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MailIDTxt.ForeColor = System.Drawing.Color.DarkGreen
        Me.MailIDTxt.Location = New System.Drawing.Point(77, 266)
        Me.MailIDTxt.Name = "MailIDTxt"
        Me.MailIDTxt.Size = New System.Drawing.Size(193, 23)
        Me.MailIDTxt.TabIndex = 9
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(3, 293)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(70, 23)
        Me.Label21.TabIndex = 14
        Me.Label21.Text = "Phyically"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(3, 266)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(66, 23)
        Me.Label23.TabIndex = 14
        Me.Label23.Text = "Mail ID"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Permanentaddresstxt
        '
        Me.Permanentaddresstxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Permanentaddresstxt.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Permanentaddresstxt.ForeColor = System.Drawing.Color.DarkGreen
        Me.Permanentaddresstxt.Location = New System.Drawing.Point(372, 313)
        Me.Permanentaddresstxt.Name = "Permanentaddresstxt"
        Me.Permanentaddresstxt.Size = New System.Drawing.Size(456, 23)
        Me.Permanentaddresstxt.TabIndex = 30
        '
        'PerAddress
        '
        Me.PerAddress.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PerAddress.Location = New System.Drawing.Point(270, 313)
        Me.PerAddress.Name = "PerAddress"
        Me.PerAddress.Size = New System.Drawing.Size(126, 23)
        Me.PerAddress.TabIndex = 14
        Me.PerAddress.Text = "Perm'nt Addr's"
        Me.PerAddress.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Presentaddresstxt
        '
        Me.Presentaddresstxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Presentaddresstxt.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Presentaddresstxt.ForeColor = System.Drawing.Color.DarkGreen
        Me.Presentaddresstxt.Location = New System.Drawing.Point(372, 288)
        Me.Presentaddresstxt.Name = "Presentaddresstxt"
        Me.Presentaddresstxt.Size = New System.Drawing.Size(456, 23)
        Me.Presentaddresstxt.TabIndex = 29
        '
        'DOBTxt
        '
        Me.DOBTxt.BackColor = System.Drawing.Color.White
        Me.DOBTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DOBTxt.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DOBTxt.ForeColor = System.Drawing.Color.DarkGreen
        Me.DOBTxt.Location = New System.Drawing.Point(77, 210)
        Me.DOBTxt.Name = "DOBTxt"
        Me.DOBTxt.ReadOnly = True
        Me.DOBTxt.Size = New System.Drawing.Size(193, 23)
        Me.DOBTxt.TabIndex = 7
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.OrangeRed
        Me.Label24.Location = New System.Drawing.Point(3, 210)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(63, 23)
        Me.Label24.TabIndex = 14
        Me.Label24.Text = "DOB*"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Motherdetailstxt
        '
        Me.Motherdetailstxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Motherdetailstxt.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Motherdetailstxt.ForeColor = System.Drawing.Color.DarkGreen
        Me.Motherdetailstxt.Location = New System.Drawing.Point(635, 262)
        Me.Motherdetailstxt.Name = "Motherdetailstxt"
        Me.Motherdetailstxt.Size = New System.Drawing.Size(193, 23)
        Me.Motherdetailstxt.TabIndex = 28
        '
        'Mothertxt
        '
        Me.Mothertxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Mothertxt.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Mothertxt.ForeColor = System.Drawing.Color.DarkGreen
        Me.Mothertxt.Location = New System.Drawing.Point(372, 262)
        Me.Mothertxt.Name = "Mothertxt"
        Me.Mothertxt.Size = New System.Drawing.Size(182, 23)
        Me.Mothertxt.TabIndex = 27
        '
        'Fatherdetailstxt
        '
        Me.Fatherdetailstxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Fatherdetailstxt.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Fatherdetailstxt.ForeColor = System.Drawing.Color.DarkGreen
        Me.Fatherdetailstxt.Location = New System.Drawing.Point(635, 235)
        Me.Fatherdetailstxt.Name = "Fatherdetailstxt"
        Me.Fatherdetailstxt.Size = New System.Drawing.Size(193, 23)
        Me.Fatherdetailstxt.TabIndex = 26
        '
        'Bloodtxt
        '
        Me.Bloodtxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bloodtxt.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bloodtxt.ForeColor = System.Drawing.Color.DarkGreen
        Me.Bloodtxt.Location = New System.Drawing.Point(77, 238)
        Me.Bloodtxt.Name = "Bloodtxt"
        Me.Bloodtxt.Size = New System.Drawing.Size(193, 23)
        Me.Bloodtxt.TabIndex = 8
        '
        'Label29
        '
        Me.Label29.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(558, 237)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(77, 20)
        Me.Label29.TabIndex = 14
        Me.Label29.Text = "Occupation"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(3, 237)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(55, 27)
        Me.Label22.TabIndex = 14
        Me.Label22.Text = "Blood"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Fathertxt
        '
        Me.Fathertxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Fathertxt.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Fathertxt.ForeColor = System.Drawing.Color.DarkGreen
        Me.Fathertxt.Location = New System.Drawing.Point(372, 235)
        Me.Fathertxt.Name = "Fathertxt"
        Me.Fathertxt.Size = New System.Drawing.Size(182, 23)
        Me.Fathertxt.TabIndex = 25
        '
        'Label36
        '
        Me.Label36.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(270, 234)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(104, 23)
        Me.Label36.TabIndex = 14
        Me.Label36.Text = "Father's Name"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Phonetxt
        '
        Me.Phonetxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Phonetxt.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Phonetxt.ForeColor = System.Drawing.Color.DarkGreen
        Me.Phonetxt.Location = New System.Drawing.Point(372, 181)
        Me.Phonetxt.Name = "Phonetxt"
        Me.Phonetxt.Size = New System.Drawing.Size(239, 23)
        Me.Phonetxt.TabIndex = 23
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(270, 180)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(97, 23)
        Me.Label7.TabIndex = 27
        Me.Label7.Text = "Phone"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LinkLabel3
        '
        Me.LinkLabel3.AutoSize = True
        Me.LinkLabel3.Font = New System.Drawing.Font("Arial Rounded MT Bold", 11.25!)
        Me.LinkLabel3.ForeColor = System.Drawing.Color.DarkBlue
        Me.LinkLabel3.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.LinkLabel3.Location = New System.Drawing.Point(559, 3)
        Me.LinkLabel3.Name = "LinkLabel3"
        Me.LinkLabel3.Size = New System.Drawing.Size(266, 17)
        Me.LinkLabel3.TabIndex = 47
        Me.LinkLabel3.TabStop = True
        Me.LinkLabel3.Text = "Photo Informations........................"
        '
        'hostelroomtxt
        '
        Me.hostelroomtxt.BackColor = System.Drawing.Color.White
        Me.hostelroomtxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.hostelroomtxt.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hostelroomtxt.ForeColor = System.Drawing.Color.DarkGreen
        Me.hostelroomtxt.Location = New System.Drawing.Point(372, 80)
        Me.hostelroomtxt.Name = "hostelroomtxt"
        Me.hostelroomtxt.ReadOnly = True
        Me.hostelroomtxt.Size = New System.Drawing.Size(239, 23)
        Me.hostelroomtxt.TabIndex = 20
        '
        'hosteljoindatetxt
        '
        Me.hosteljoindatetxt.BackColor = System.Drawing.Color.White
        Me.hosteljoindatetxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.hosteljoindatetxt.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hosteljoindatetxt.ForeColor = System.Drawing.Color.DarkGreen
        Me.hosteljoindatetxt.Location = New System.Drawing.Point(372, 108)
        Me.hosteljoindatetxt.Name = "hosteljoindatetxt"
        Me.hosteljoindatetxt.ReadOnly = True
        Me.hosteljoindatetxt.Size = New System.Drawing.Size(239, 23)
        Me.hosteljoindatetxt.TabIndex = 21
        '
        'Busjoindatetxt
        '
        Me.Busjoindatetxt.BackColor = System.Drawing.Color.White
        Me.Busjoindatetxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Busjoindatetxt.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Busjoindatetxt.ForeColor = System.Drawing.Color.DarkGreen
        Me.Busjoindatetxt.Location = New System.Drawing.Point(372, 53)
        Me.Busjoindatetxt.Name = "Busjoindatetxt"
        Me.Busjoindatetxt.ReadOnly = True
        Me.Busjoindatetxt.Size = New System.Drawing.Size(239, 23)
        Me.Busjoindatetxt.TabIndex = 18
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.OrangeRed
        Me.Label6.Location = New System.Drawing.Point(270, 108)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(97, 23)
        Me.Label6.TabIndex = 14
        Me.Label6.Text = "H.J.Date"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'hostelchk
        '
        Me.hostelchk.AutoSize = True
        Me.hostelchk.Location = New System.Drawing.Point(349, 85)
        Me.hostelchk.Name = "hostelchk"
        Me.hostelchk.Size = New System.Drawing.Size(15, 14)
        Me.hostelchk.TabIndex = 19
        Me.hostelchk.UseVisualStyleBackColor = True
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.Font = New System.Drawing.Font("Arial Rounded MT Bold", 11.25!)
        Me.LinkLabel2.ForeColor = System.Drawing.Color.DarkBlue
        Me.LinkLabel2.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.LinkLabel2.Location = New System.Drawing.Point(279, 3)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(281, 17)
        Me.LinkLabel2.TabIndex = 46
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "Transport/Hostel Informations..........."
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(270, 80)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(97, 23)
        Me.Label10.TabIndex = 14
        Me.Label10.Text = "Hostel"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.OrangeRed
        Me.Label9.Location = New System.Drawing.Point(270, 53)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(97, 23)
        Me.Label9.TabIndex = 14
        Me.Label9.Text = "B.J.Date"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Tamilnametxt
        '
        Me.Tamilnametxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tamilnametxt.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tamilnametxt.ForeColor = System.Drawing.Color.DarkGreen
        Me.Tamilnametxt.Location = New System.Drawing.Point(77, 77)
        Me.Tamilnametxt.Name = "Tamilnametxt"
        Me.Tamilnametxt.Size = New System.Drawing.Size(193, 23)
        Me.Tamilnametxt.TabIndex = 2
        '
        'Label39
        '
        Me.Label39.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(3, 77)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(68, 23)
        Me.Label39.TabIndex = 23
        Me.Label39.Text = "Tamil"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'AdmissionClass
        '
        Me.AdmissionClass.AutoCompleteCustomSource.AddRange(New String() {"MALE", "FEMALE", "TRANSGENDER"})
        Me.AdmissionClass.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.AdmissionClass.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.AdmissionClass.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AdmissionClass.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AdmissionClass.ForeColor = System.Drawing.Color.DarkGreen
        Me.AdmissionClass.Location = New System.Drawing.Point(77, 156)
        Me.AdmissionClass.Name = "AdmissionClass"
        Me.AdmissionClass.Size = New System.Drawing.Size(193, 23)
        Me.AdmissionClass.TabIndex = 5
        '
        'Label37
        '
        Me.Label37.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(3, 156)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(68, 22)
        Me.Label37.TabIndex = 19
        Me.Label37.Text = "Ad.Class"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'busroutetxt
        '
        Me.busroutetxt.BackColor = System.Drawing.Color.White
        Me.busroutetxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.busroutetxt.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.busroutetxt.ForeColor = System.Drawing.Color.DarkGreen
        Me.busroutetxt.Location = New System.Drawing.Point(372, 25)
        Me.busroutetxt.Name = "busroutetxt"
        Me.busroutetxt.ReadOnly = True
        Me.busroutetxt.Size = New System.Drawing.Size(239, 23)
        Me.busroutetxt.TabIndex = 17
        '
        'buschk
        '
        Me.buschk.AutoSize = True
        Me.buschk.Location = New System.Drawing.Point(349, 30)
        Me.buschk.Name = "buschk"
        Me.buschk.Size = New System.Drawing.Size(15, 14)
        Me.buschk.TabIndex = 16
        Me.buschk.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(270, 25)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(97, 23)
        Me.Label8.TabIndex = 14
        Me.Label8.Text = "Bus"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Gendertxt
        '
        Me.Gendertxt.AutoCompleteCustomSource.AddRange(New String() {"MALE", "FEMALE", "TRANSGENDER"})
        Me.Gendertxt.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Gendertxt.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.Gendertxt.BackColor = System.Drawing.Color.White
        Me.Gendertxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Gendertxt.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Gendertxt.ForeColor = System.Drawing.Color.DarkGreen
        Me.Gendertxt.Location = New System.Drawing.Point(77, 183)
        Me.Gendertxt.Name = "Gendertxt"
        Me.Gendertxt.ReadOnly = True
        Me.Gendertxt.Size = New System.Drawing.Size(193, 23)
        Me.Gendertxt.TabIndex = 6
        '
        'ADatetxt
        '
        Me.ADatetxt.BackColor = System.Drawing.Color.White
        Me.ADatetxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ADatetxt.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADatetxt.ForeColor = System.Drawing.Color.DarkGreen
        Me.ADatetxt.Location = New System.Drawing.Point(77, 129)
        Me.ADatetxt.Name = "ADatetxt"
        Me.ADatetxt.ReadOnly = True
        Me.ADatetxt.Size = New System.Drawing.Size(193, 23)
        Me.ADatetxt.TabIndex = 4
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(3, 183)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(69, 23)
        Me.Label5.TabIndex = 14
        Me.Label5.Text = "Gender*"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Rollnotxt
        '
        Me.Rollnotxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Rollnotxt.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Rollnotxt.ForeColor = System.Drawing.Color.DarkGreen
        Me.Rollnotxt.Location = New System.Drawing.Point(77, 103)
        Me.Rollnotxt.Name = "Rollnotxt"
        Me.Rollnotxt.Size = New System.Drawing.Size(193, 23)
        Me.Rollnotxt.TabIndex = 3
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.OrangeRed
        Me.Label4.Location = New System.Drawing.Point(3, 129)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(77, 23)
        Me.Label4.TabIndex = 14
        Me.Label4.Text = "Ad.Date*"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Nametxt
        '
        Me.Nametxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Nametxt.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Nametxt.ForeColor = System.Drawing.Color.DarkGreen
        Me.Nametxt.Location = New System.Drawing.Point(77, 51)
        Me.Nametxt.Name = "Nametxt"
        Me.Nametxt.Size = New System.Drawing.Size(193, 23)
        Me.Nametxt.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(3, 103)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(68, 23)
        Me.Label3.TabIndex = 14
        Me.Label3.Text = "Roll.No"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Admissiontxt
        '
        Me.Admissiontxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Admissiontxt.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Admissiontxt.ForeColor = System.Drawing.Color.DarkGreen
        Me.Admissiontxt.Location = New System.Drawing.Point(77, 25)
        Me.Admissiontxt.Name = "Admissiontxt"
        Me.Admissiontxt.Size = New System.Drawing.Size(193, 23)
        Me.Admissiontxt.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(3, 51)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(68, 23)
        Me.Label1.TabIndex = 14
        Me.Label1.Text = "Name"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(3, 25)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(71, 23)
        Me.Label2.TabIndex = 15
        Me.Label2.Text = "Ad.No"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Font = New System.Drawing.Font("Arial Rounded MT Bold", 11.25!)
        Me.LinkLabel1.ForeColor = System.Drawing.Color.DarkBlue
        Me.LinkLabel1.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.LinkLabel1.Location = New System.Drawing.Point(6, 3)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(269, 17)
        Me.LinkLabel1.TabIndex = 45
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Admission Informations.................."
        '
        'Label40
        '
        Me.Label40.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(557, 259)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(78, 23)
        Me.Label40.TabIndex = 29
        Me.Label40.Text = "Occupation"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label51
        '
        Me.Label51.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.Location = New System.Drawing.Point(270, 541)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(97, 23)
        Me.Label51.TabIndex = 71
        Me.Label51.Text = "Institute"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label47
        '
        Me.Label47.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(3, 567)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(72, 27)
        Me.Label47.TabIndex = 61
        Me.Label47.Text = "Marks"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label45
        '
        Me.Label45.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(270, 431)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(97, 23)
        Me.Label45.TabIndex = 56
        Me.Label45.Text = "1st Language"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label52
        '
        Me.Label52.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(3, 541)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(77, 27)
        Me.Label52.TabIndex = 69
        Me.Label52.Text = "Course"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label44
        '
        Me.Label44.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(558, 456)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(84, 27)
        Me.Label44.TabIndex = 54
        Me.Label44.Text = "Graduate"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label34
        '
        Me.Label34.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(558, 377)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(84, 27)
        Me.Label34.TabIndex = 50
        Me.Label34.Text = "Pro.Type"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label33
        '
        Me.Label33.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.OrangeRed
        Me.Label33.Location = New System.Drawing.Point(558, 403)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(84, 27)
        Me.Label33.TabIndex = 48
        Me.Label33.Text = "TC Issued"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label27
        '
        Me.Label27.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.OrangeRed
        Me.Label27.Location = New System.Drawing.Point(558, 351)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(84, 27)
        Me.Label27.TabIndex = 45
        Me.Label27.Text = "Rel. Date*"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LinkLabel5
        '
        Me.LinkLabel5.AutoSize = True
        Me.LinkLabel5.Font = New System.Drawing.Font("Arial Rounded MT Bold", 11.25!)
        Me.LinkLabel5.ForeColor = System.Drawing.Color.DarkBlue
        Me.LinkLabel5.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.LinkLabel5.Location = New System.Drawing.Point(4, 521)
        Me.LinkLabel5.Name = "LinkLabel5"
        Me.LinkLabel5.Size = New System.Drawing.Size(824, 17)
        Me.LinkLabel5.TabIndex = 72
        Me.LinkLabel5.TabStop = True
        Me.LinkLabel5.Text = "Last course informations and it's attachments................................................................................................."
        '
        'LinkLabel7
        '
        Me.LinkLabel7.AutoSize = True
        Me.LinkLabel7.Font = New System.Drawing.Font("Arial Rounded MT Bold", 11.25!)
        Me.LinkLabel7.ForeColor = System.Drawing.Color.DarkBlue
        Me.LinkLabel7.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.LinkLabel7.Location = New System.Drawing.Point(6, 374)
        Me.LinkLabel7.Name = "LinkLabel7"
        Me.LinkLabel7.Size = New System.Drawing.Size(260, 17)
        Me.LinkLabel7.TabIndex = 50
        Me.LinkLabel7.TabStop = True
        Me.LinkLabel7.Text = "Community Informations..............."
        '
        'LinkLabel8
        '
        Me.LinkLabel8.AutoSize = True
        Me.LinkLabel8.Font = New System.Drawing.Font("Arial Rounded MT Bold", 11.25!)
        Me.LinkLabel8.ForeColor = System.Drawing.Color.DarkBlue
        Me.LinkLabel8.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.LinkLabel8.Location = New System.Drawing.Point(270, 335)
        Me.LinkLabel8.Name = "LinkLabel8"
        Me.LinkLabel8.Size = New System.Drawing.Size(561, 17)
        Me.LinkLabel8.TabIndex = 51
        Me.LinkLabel8.TabStop = True
        Me.LinkLabel8.Text = "Transfer/Studied Informations..................................................................."
        '
        'Label46
        '
        Me.Label46.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(558, 429)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(59, 27)
        Me.Label46.TabIndex = 58
        Me.Label46.Text = "Medium"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label32
        '
        Me.Label32.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.OrangeRed
        Me.Label32.Location = New System.Drawing.Point(270, 405)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(97, 23)
        Me.Label32.TabIndex = 46
        Me.Label32.Text = "TC Applied"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label30
        '
        Me.Label30.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(270, 379)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(97, 23)
        Me.Label30.TabIndex = 39
        Me.Label30.Text = "Conduct"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label31
        '
        Me.Label31.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.Black
        Me.Label31.Location = New System.Drawing.Point(270, 353)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(97, 23)
        Me.Label31.TabIndex = 43
        Me.Label31.Text = "Releave Class"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label35
        '
        Me.Label35.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(270, 261)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(104, 23)
        Me.Label35.TabIndex = 14
        Me.Label35.Text = "Mother's Name"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(270, 277)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(112, 40)
        Me.Label18.TabIndex = 14
        Me.Label18.Text = "Present Addr's"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LinkLabel4
        '
        Me.LinkLabel4.AutoSize = True
        Me.LinkLabel4.Font = New System.Drawing.Font("Arial Rounded MT Bold", 11.25!)
        Me.LinkLabel4.ForeColor = System.Drawing.Color.DarkBlue
        Me.LinkLabel4.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.LinkLabel4.Location = New System.Drawing.Point(269, 164)
        Me.LinkLabel4.Name = "LinkLabel4"
        Me.LinkLabel4.Size = New System.Drawing.Size(337, 17)
        Me.LinkLabel4.TabIndex = 32
        Me.LinkLabel4.TabStop = True
        Me.LinkLabel4.Text = "Parent Informations ...................................."
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(-2, 322)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(90, 23)
        Me.Label19.TabIndex = 14
        Me.Label19.Text = "i.Ide.Marks"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LinkLabel6
        '
        Me.LinkLabel6.AutoSize = True
        Me.LinkLabel6.Font = New System.Drawing.Font("Arial Rounded MT Bold", 11.25!)
        Me.LinkLabel6.ForeColor = System.Drawing.Color.DarkBlue
        Me.LinkLabel6.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.LinkLabel6.Location = New System.Drawing.Point(3, 476)
        Me.LinkLabel6.Name = "LinkLabel6"
        Me.LinkLabel6.Size = New System.Drawing.Size(823, 17)
        Me.LinkLabel6.TabIndex = 83
        Me.LinkLabel6.TabStop = True
        Me.LinkLabel6.Text = "Course offerred/Exam certificate informations................................................................................................"
        '
        'Label48
        '
        Me.Label48.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(174, 497)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(93, 23)
        Me.Label48.TabIndex = 85
        Me.Label48.Text = "If Vocational"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label49
        '
        Me.Label49.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(358, 497)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(63, 23)
        Me.Label49.TabIndex = 87
        Me.Label49.Text = "Register"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label50
        '
        Me.Label50.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(519, 497)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(41, 23)
        Me.Label50.TabIndex = 89
        Me.Label50.Text = "T.M.R"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label55
        '
        Me.Label55.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.Location = New System.Drawing.Point(650, 497)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(93, 23)
        Me.Label55.TabIndex = 91
        Me.Label55.Text = "Cert.No"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label53
        '
        Me.Label53.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(653, 541)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(93, 23)
        Me.Label53.TabIndex = 93
        Me.Label53.Text = "Emis"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TableLayoutPanel6
        '
        Me.TableLayoutPanel6.ColumnCount = 1
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel6.Controls.Add(Me.Panel16, 0, 4)
        Me.TableLayoutPanel6.Controls.Add(Me.Panel17, 0, 3)
        Me.TableLayoutPanel6.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel6.Name = "TableLayoutPanel6"
        Me.TableLayoutPanel6.RowCount = 5
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel6.Size = New System.Drawing.Size(200, 100)
        Me.TableLayoutPanel6.TabIndex = 0
        '
        'Panel16
        '
        Me.Panel16.Controls.Add(Me.TextBox11)
        Me.Panel16.Controls.Add(Me.Label11)
        Me.Panel16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel16.Location = New System.Drawing.Point(3, 83)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(194, 14)
        Me.Panel16.TabIndex = 19
        '
        'TextBox11
        '
        Me.TextBox11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox11.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox11.Location = New System.Drawing.Point(59, 0)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(135, 23)
        Me.TextBox11.TabIndex = 15
        '
        'Label11
        '
        Me.Label11.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label11.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(0, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(59, 14)
        Me.Label11.TabIndex = 14
        Me.Label11.Text = "Gender"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel17
        '
        Me.Panel17.Controls.Add(Me.TextBox12)
        Me.Panel17.Controls.Add(Me.Label12)
        Me.Panel17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel17.Location = New System.Drawing.Point(3, 63)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(194, 14)
        Me.Panel17.TabIndex = 18
        '
        'TextBox12
        '
        Me.TextBox12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox12.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox12.Location = New System.Drawing.Point(59, 0)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(135, 23)
        Me.TextBox12.TabIndex = 15
        '
        'Label12
        '
        Me.Label12.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label12.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(0, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(59, 14)
        Me.Label12.TabIndex = 14
        Me.Label12.Text = "Ad.Date"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel18
        '
        Me.Panel18.Controls.Add(Me.TextBox13)
        Me.Panel18.Controls.Add(Me.Label13)
        Me.Panel18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel18.Location = New System.Drawing.Point(3, 49)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(768, 17)
        Me.Panel18.TabIndex = 17
        '
        'TextBox13
        '
        Me.TextBox13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox13.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox13.Location = New System.Drawing.Point(59, 0)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(709, 23)
        Me.TextBox13.TabIndex = 15
        '
        'Label13
        '
        Me.Label13.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label13.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(0, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(59, 17)
        Me.Label13.TabIndex = 14
        Me.Label13.Text = "Roll.No"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TableLayoutPanel7
        '
        Me.TableLayoutPanel7.ColumnCount = 1
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel7.Controls.Add(Me.Panel19, 0, 4)
        Me.TableLayoutPanel7.Controls.Add(Me.Panel20, 0, 3)
        Me.TableLayoutPanel7.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel7.Name = "TableLayoutPanel7"
        Me.TableLayoutPanel7.RowCount = 5
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel7.Size = New System.Drawing.Size(200, 100)
        Me.TableLayoutPanel7.TabIndex = 0
        '
        'Panel19
        '
        Me.Panel19.Controls.Add(Me.TextBox14)
        Me.Panel19.Controls.Add(Me.Label14)
        Me.Panel19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel19.Location = New System.Drawing.Point(3, 83)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(194, 14)
        Me.Panel19.TabIndex = 19
        '
        'TextBox14
        '
        Me.TextBox14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox14.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox14.Location = New System.Drawing.Point(59, 0)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(135, 23)
        Me.TextBox14.TabIndex = 15
        '
        'Label14
        '
        Me.Label14.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label14.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(0, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(59, 14)
        Me.Label14.TabIndex = 14
        Me.Label14.Text = "Gender"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel20
        '
        Me.Panel20.Controls.Add(Me.TextBox15)
        Me.Panel20.Controls.Add(Me.Label15)
        Me.Panel20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel20.Location = New System.Drawing.Point(3, 63)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(194, 14)
        Me.Panel20.TabIndex = 18
        '
        'TextBox15
        '
        Me.TextBox15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox15.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox15.Location = New System.Drawing.Point(59, 0)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(135, 23)
        Me.TextBox15.TabIndex = 15
        '
        'Label15
        '
        Me.Label15.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label15.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(0, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(59, 14)
        Me.Label15.TabIndex = 14
        Me.Label15.Text = "Ad.Date"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel21
        '
        Me.Panel21.Controls.Add(Me.TextBox16)
        Me.Panel21.Controls.Add(Me.Label16)
        Me.Panel21.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel21.Location = New System.Drawing.Point(3, 49)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(768, 17)
        Me.Panel21.TabIndex = 17
        '
        'TextBox16
        '
        Me.TextBox16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox16.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox16.Location = New System.Drawing.Point(59, 0)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(709, 23)
        Me.TextBox16.TabIndex = 15
        '
        'Label16
        '
        Me.Label16.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label16.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(0, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(59, 17)
        Me.Label16.TabIndex = 14
        Me.Label16.Text = "Roll.No"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Panel2.BackgroundImage = My.Resources.Resources.mnu_back
        Me.Panel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel2.Controls.Add(Me.Label54)
        Me.Panel2.Controls.Add(Me.LQuota)
        Me.Panel2.Controls.Add(Me.LSection)
        Me.Panel2.Controls.Add(Me.Accademicyeartxt)
        Me.Panel2.Controls.Add(Me.LClass)
        Me.Panel2.Controls.Add(Me.LID)
        Me.Panel2.Controls.Add(Me.SerialNO)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(2, 1)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(833, 36)
        Me.Panel2.TabIndex = 10
        '
        'Label54
        '
        Me.Label54.BackColor = System.Drawing.Color.Transparent
        Me.Label54.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label54.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label54.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.ForeColor = System.Drawing.Color.Brown
        Me.Label54.Location = New System.Drawing.Point(315, 0)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(147, 36)
        Me.Label54.TabIndex = 23
        Me.Label54.Text = "Studentdata"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LQuota
        '
        Me.LQuota.BackColor = System.Drawing.Color.Transparent
        Me.LQuota.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LQuota.Dock = System.Windows.Forms.DockStyle.Right
        Me.LQuota.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LQuota.ForeColor = System.Drawing.Color.Brown
        Me.LQuota.Location = New System.Drawing.Point(462, 0)
        Me.LQuota.Name = "LQuota"
        Me.LQuota.Size = New System.Drawing.Size(118, 36)
        Me.LQuota.TabIndex = 22
        Me.LQuota.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LSection
        '
        Me.LSection.BackColor = System.Drawing.Color.Transparent
        Me.LSection.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LSection.Dock = System.Windows.Forms.DockStyle.Right
        Me.LSection.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LSection.ForeColor = System.Drawing.Color.Brown
        Me.LSection.Location = New System.Drawing.Point(580, 0)
        Me.LSection.Name = "LSection"
        Me.LSection.Size = New System.Drawing.Size(135, 36)
        Me.LSection.TabIndex = 20
        Me.LSection.Text = "Section"
        Me.LSection.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Accademicyeartxt
        '
        Me.Accademicyeartxt.BackColor = System.Drawing.Color.Transparent
        Me.Accademicyeartxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Accademicyeartxt.Dock = System.Windows.Forms.DockStyle.Right
        Me.Accademicyeartxt.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Accademicyeartxt.ForeColor = System.Drawing.Color.Brown
        Me.Accademicyeartxt.Location = New System.Drawing.Point(715, 0)
        Me.Accademicyeartxt.Name = "Accademicyeartxt"
        Me.Accademicyeartxt.Size = New System.Drawing.Size(118, 36)
        Me.Accademicyeartxt.TabIndex = 19
        Me.Accademicyeartxt.Text = "Accademic"
        Me.Accademicyeartxt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LClass
        '
        Me.LClass.BackColor = System.Drawing.Color.Transparent
        Me.LClass.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LClass.Dock = System.Windows.Forms.DockStyle.Left
        Me.LClass.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LClass.ForeColor = System.Drawing.Color.Brown
        Me.LClass.Location = New System.Drawing.Point(135, 0)
        Me.LClass.Name = "LClass"
        Me.LClass.Size = New System.Drawing.Size(180, 36)
        Me.LClass.TabIndex = 17
        Me.LClass.Text = "Class"
        Me.LClass.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LID
        '
        Me.LID.BackColor = System.Drawing.Color.Transparent
        Me.LID.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LID.Dock = System.Windows.Forms.DockStyle.Left
        Me.LID.Font = New System.Drawing.Font("Arial Rounded MT Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LID.ForeColor = System.Drawing.Color.Brown
        Me.LID.Location = New System.Drawing.Point(60, 0)
        Me.LID.Name = "LID"
        Me.LID.Size = New System.Drawing.Size(75, 36)
        Me.LID.TabIndex = 15
        Me.LID.Text = "0"
        Me.LID.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SerialNO
        '
        Me.SerialNO.BackColor = System.Drawing.Color.Transparent
        Me.SerialNO.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SerialNO.Dock = System.Windows.Forms.DockStyle.Left
        Me.SerialNO.Font = New System.Drawing.Font("Arial Rounded MT Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SerialNO.ForeColor = System.Drawing.Color.Brown
        Me.SerialNO.Location = New System.Drawing.Point(0, 0)
        Me.SerialNO.Name = "SerialNO"
        Me.SerialNO.Size = New System.Drawing.Size(60, 36)
        Me.SerialNO.TabIndex = 11
        Me.SerialNO.Text = "S.No"
        Me.SerialNO.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.SteelBlue
        Me.Panel3.BackgroundImage = My.Resources.Resources.mnuback
        Me.Panel3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel3.Location = New System.Drawing.Point(0, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(200, 100)
        Me.Panel3.TabIndex = 0
        '
        'frmSTUDENTDATA
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(837, 662)
        Me.Controls.Add(Me.BodyPNL)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSTUDENTDATA"
        Me.Padding = New System.Windows.Forms.Padding(2, 1, 2, 2)
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.BodyPNL.ResumeLayout(False)
        Me.BodyPNL.PerformLayout()
        CType(Me.TImage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel6.ResumeLayout(False)
        Me.Panel16.ResumeLayout(False)
        Me.Panel16.PerformLayout()
        Me.Panel17.ResumeLayout(False)
        Me.Panel17.PerformLayout()
        Me.Panel18.ResumeLayout(False)
        Me.Panel18.PerformLayout()
        Me.TableLayoutPanel7.ResumeLayout(False)
        Me.Panel19.ResumeLayout(False)
        Me.Panel19.PerformLayout()
        Me.Panel20.ResumeLayout(False)
        Me.Panel20.PerformLayout()
        Me.Panel21.ResumeLayout(False)
        Me.Panel21.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
