' Runs the student entry dialog's behaviour: one key handler and one leave handler serve nearly
' all text boxes, and OK validates and closes the dialog. F5 opens a calendar or a frmSEARCH
' picker. Each picker writes the display text into the box's Text and a key or machine date into
' its Tag, and validation later reads those Tags through Val. Picking a class is a two-step
' class-then-section choice. When a saved student moves class, ChangeClass repoints their fee rows
' to the new class before the labels change. The image picker keeps the chosen file path in
' TImage.Tag.
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports System.Math
Partial Public Class frmSTUDENTDATA
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Shared KeyDown handler: Escape cancels, Ctrl+S runs the same validation as the OK button,
    ''' Enter acts as Tab, and F5 opens the picker that fits the box that raised the event.
    ''' </summary>
    Private Sub Text_DOWN(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Castetxt.keydown, _
     Phonetxt.KeyDown, AdmissionClass.KeyDown, Releaveclasstxt.KeyDown, Releavedatetxt.KeyDown, Conducttxt.KeyDown, _
     Subcastetxt.KeyDown, ADatetxt.KeyDown, Admissiontxt.KeyDown, Rollnotxt.KeyDown, Gendertxt.KeyDown, _
     GraduateTxt.KeyDown, Religiontxt.KeyDown, Firstlanguagetxt.KeyDown, Mediumtxt.KeyDown, Marksinfotxt.KeyDown, _
     Coursedetails1txt.KeyDown, Course1txt.KeyDown, Othertransporttxt.KeyDown, busroutetxt.KeyDown, _
     Nametxt.KeyDown, Permanentaddresstxt.KeyDown, Presentaddresstxt.KeyDown, Fathertxt.KeyDown, Mothertxt.KeyDown, _
     Fatherdetailstxt.KeyDown, Motherdetailstxt.KeyDown, Busjoindatetxt.KeyDown, _
     hosteljoindatetxt.KeyDown, hostelroomtxt.KeyDown, Tamilnametxt.KeyDown, TCAppliedtxt.KeyDown, TCIssuedtxt.KeyDown, _
     Scholarshiptxt.KeyDown, Promotetxt.KeyDown, Physicalstatustxt.KeyDown, MailIDTxt.KeyDown, DOBTxt.KeyDown, _
     Identity1Markstxt.KeyDown, Identity2Markstxt.KeyDown, Generaltxt.KeyDown, Registernotxt.KeyDown, _
     Vocationaltxt.KeyDown, TMRCodeNotxt.KeyDown, CertificateNotxt.KeyDown, aadhartxt.KeyDown, Incometxt.KeyDown, _
     Studytxt.KeyDown, BloodTxt.KeyDown, Citytxt.KeyDown
        ' Setting DialogResult on a modally shown form closes it, so Escape in any listed box ends
        ' the dialog.
        If e.KeyCode = Keys.Escape Then DialogResult = DialogResult.Cancel
        If My.Computer.Keyboard.CtrlKeyDown Then
            ' Passing Nothing is harmless because BTNOk_Click never reads its arguments.
            If e.KeyCode = Keys.S Then BTNOk_Click(Nothing, Nothing)
        End If
        ' SendKeys moves focus to the next control in tab order, so Enter walks through the
        ' fields.
        If e.KeyCode = Keys.Return Then SendKeys.Send("{TAB}")

        'Show calender
        If e.KeyCode = Keys.F5 Then
            ' sender is an Object, so Name is resolved late-bound; the branches below compare it
            ' with each box's Name to learn which box had F5.
            Dim tost As String = sender.Name
            ' Only these seven boxes are date fields, and F5 on them opens the calendar dialog.
            If tost = ADatetxt.Name Or tost = Busjoindatetxt.Name Or tost = DOBTxt.Name Or  _
            tost = hosteljoindatetxt.Name Or tost = Releavedatetxt.Name Or tost = TCAppliedtxt.Name Or tost = TCIssuedtxt.Name Then
                Using frm As New frmDatesearch
                    If frm.ShowDialog = Windows.Forms.DialogResult.OK Then
                        ' Tag keeps MM/dd/yyyy while Text shows dd/MM/yyyy. Validation uses
                        ' Val(Tag), which reads only the leading digits: "03/15/2024" gives 3, so
                        ' a set date is nonzero, while an empty Tag gives 0.
                        sender.Tag = Format(frm.MCalender.Value, "MM/dd/yyyy")
                        sender.Text = Format(frm.MCalender.Value, "dd/MM/yyyy")

                    End If
                End Using
            End If

            If tost = busroutetxt.Name Then
                ' Capture the current route key before the picker overwrites Tag, so a real change
                ' can be detected.
                Dim Ss As Integer = Val(busroutetxt.Tag)
                Using Frm As New frmSEARCH
                    ' The query puts ID first and a display name second, and '#values#' sits
                    ' inside a LIKE prefix pattern for frmSEARCH. The chosen row comes back
                    ' through Quota (text) and QuotaID (key).
                    Frm.Query = "SELECT ID,Name,(Select Name From Master_Bus Where ID=Sh.BusNo) as BusNo,Distance " & _
                    " FROM [Master_BusRoute] SH " & _
                    " Where Name Like '#values#%'" & _
                    " Order By Name"
                    If Frm.ShowDialog = Windows.Forms.DialogResult.OK Then
                        busroutetxt.Text = Frm.Quota
                        busroutetxt.Tag = Frm.QuotaID
                        ' ChangeBusRoute runs only for a different, nonzero route. Example: old 4,
                        ' new 7 calls ChangeBusRoute(4, 7, student). Old 0, new 7 also calls it,
                        ' with 0 as the old route. Picking the same route again does nothing.
                        If Ss <> Val(busroutetxt.Tag) And Val(busroutetxt.Tag) <> 0 Then
                            ChangeBusRoute(Ss, Val(busroutetxt.Tag), Val(LID.Text))
                        End If
                    End If
                End Using
            End If

            If tost = hostelroomtxt.Name Then
                Using Frm As New frmSEARCH
                    Frm.Query = "SELECT ID,Name,MaxPersons,Assert,RoomSize " & _
                    " FROM [Master_Hostelroom] " & _
                    " Where Name Like '#values#%'" & _
                    " Order By Name"
                    If Frm.ShowDialog = Windows.Forms.DialogResult.OK Then
                        hostelroomtxt.Text = Frm.Quota
                        hostelroomtxt.Tag = Frm.QuotaID
                    End If
                End Using
            End If

            If tost = Castetxt.Name Then
                Using Frm As New frmSEARCH
                    ' A fixed list is built inline with a CTE. Every row has ID 0, so the Tag
                    ' holds no real key and only the Text matters.
                    Frm.Query = "With T as (select 'OC' as Caste Union All select 'BC' as Caste  " & _
                    " Union All select 'BCC' as Caste Union All select 'MBC' as Caste Union All select 'SC' as Caste " & _
                    "Union All select 'ST' as Caste Union All select 'DNC' as Caste " & _
                    " Union All select 'BCM' as Caste)" & _
                    " Select 0 as ID,Caste From T where Caste <>'' Order By Caste"
                    If Frm.ShowDialog = Windows.Forms.DialogResult.OK Then
                        Castetxt.Text = Frm.Quota
                        Castetxt.Tag = Frm.QuotaID
                    End If
                End Using
            End If
            If tost = Subcastetxt.Name Then
                Using Frm As New frmSEARCH
                    ' Offers the distinct sub-castes already stored on students, so the list grows
                    ' from past entries. Blank values are filtered out, and an empty table gives
                    ' an empty list.
                    Frm.Query = "With T as (select Distinct(SubCaste) as SubCaste from master_student) " & _
                    "Select 0 as ID,SubCaste From T where SubCaste <>'' Order By SubCaste"
                    If Frm.ShowDialog = Windows.Forms.DialogResult.OK Then
                        Subcastetxt.Text = Frm.Quota
                        Subcastetxt.Tag = Frm.QuotaID
                    End If
                End Using
            End If
            If tost = Generaltxt.Name Then
                Using Frm As New frmSEARCH
                    Frm.Query = "With T as (select Distinct(Generalcourse) as Generalcourse from master_student) " & _
                    "Select 0 as ID,Generalcourse From T where Generalcourse <>'' Order By Generalcourse"
                    If Frm.ShowDialog = Windows.Forms.DialogResult.OK Then
                        Generaltxt.Text = Frm.Quota
                        Generaltxt.Tag = Frm.QuotaID
                    End If
                End Using
            End If
            If tost = Vocationaltxt.Name Then
                Using Frm As New frmSEARCH
                    Frm.Query = "With T as (select Distinct(Vocationalcourse) as Vocationalcourse from master_student) " & _
                    "Select 0 as ID,Vocationalcourse From T where Vocationalcourse <>'' Order By Vocationalcourse"
                    If Frm.ShowDialog = Windows.Forms.DialogResult.OK Then
                        Vocationaltxt.Text = Frm.Quota
                        Vocationaltxt.Tag = Frm.QuotaID
                    End If
                End Using
            End If
            If tost = Religiontxt.Name Then
                Using Frm As New frmSEARCH
                    ' A fixed religion list, sorted alphabetically by the final ORDER BY rather
                    ' than in the order written.
                    Frm.Query = "With T as (select 'HINDU' AS Religion Union All select 'MUSLIM' Union All select 'CHRISTIAN' Union All select 'JAIN' ) " & _
                    "Select 0 as ID,Religion From T where Religion <>'' Order By Religion"
                    If Frm.ShowDialog = Windows.Forms.DialogResult.OK Then
                        Religiontxt.Text = Frm.Quota
                        Religiontxt.Tag = Frm.QuotaID
                    End If
                End Using
            End If
            If tost = Othertransporttxt.Name Then
                Using Frm As New frmSEARCH
                    ' A fixed transport list; values are offered exactly as spelled here.
                    Frm.Query = "With T as (select 'VAN' AS Vehicle Union All select 'AUTO' Union All select 'CAR' Union All select 'BUS' Union All select 'BIKE' Union All select 'CYLCE' Union All select 'PARENTS' Union All select 'WALK' ) " & _
                    "Select 0 as ID,Vehicle From T where Vehicle <>'' Order By Vehicle"
                    If Frm.ShowDialog = Windows.Forms.DialogResult.OK Then
                        Othertransporttxt.Text = Frm.Quota
                        Othertransporttxt.Tag = Frm.QuotaID
                    End If
                End Using
            End If
            If tost = Gendertxt.Name Then
                Using Frm As New frmSEARCH
                    Frm.Query = "With T as (select 'MALE' as Gender UNION ALL Select 'FEMALE' as Gender ) " & _
                    "Select 0 as ID,Gender From T where Gender <>'' Order By Gender"
                    If Frm.ShowDialog = Windows.Forms.DialogResult.OK Then
                        Gendertxt.Text = Frm.Quota
                        Gendertxt.Tag = Frm.QuotaID
                    End If
                End Using
            End If
            If tost = Bloodtxt.Name Then
                Using Frm As New frmSEARCH
                    ' Blood groups come only from values already saved on students, so a brand-new
                    ' database offers none.
                    Frm.Query = "With T as (select Distinct(Blood) as Blood from master_student) " & _
                    "Select 0 as ID,Blood From T where Blood <>'' Order By Blood"
                    If Frm.ShowDialog = Windows.Forms.DialogResult.OK Then
                        Bloodtxt.Text = Frm.Quota
                        Bloodtxt.Tag = Frm.QuotaID
                    End If
                End Using
            End If

            If tost = AdmissionClass.Name Then
                Using Frm As New frmSEARCH
                    ' Class names offered here are the distinct texts already saved in
                    ' AdmissionClass, not rows of Master_Class.
                    Frm.Query = "With T as (select Distinct(AdmissionClass) as Data from master_student) " & _
                    "Select 0 as ID,Data From T where Data <>'' Order By Data"
                    If Frm.ShowDialog = Windows.Forms.DialogResult.OK Then
                        AdmissionClass.Text = Frm.Quota
                        AdmissionClass.Tag = Frm.QuotaID
                    End If
                End Using
            End If
            If tost = Releaveclasstxt.Name Then
                Using Frm As New frmSEARCH
                    Frm.Query = "With T as (select Distinct(ReleaveClass) as Data from master_student) " & _
                    "Select 0 as ID,Data From T where Data <>'' Order By Data"
                    If Frm.ShowDialog = Windows.Forms.DialogResult.OK Then
                        Releaveclasstxt.Text = Frm.Quota
                        Releaveclasstxt.Tag = Frm.QuotaID
                    End If
                End Using
            End If
            If tost = Conducttxt.Name Then
                Using Frm As New frmSEARCH
                    Frm.Query = "With T as (select Distinct(Conduct) as Data from master_student) " & _
                    "Select 0 as ID,Data From T where Data <>'' Order By Data"
                    If Frm.ShowDialog = Windows.Forms.DialogResult.OK Then
                        Conducttxt.Text = Frm.Quota
                        Conducttxt.Tag = Frm.QuotaID
                    End If
                End Using
            End If
            If tost = Firstlanguagetxt.Name Then
                Using Frm As New frmSEARCH
                    Frm.Query = "With T as (select Distinct(Mothertongue) as Data from master_student) " & _
                    "Select 0 as ID,Data From T where Data <>'' Order By Data"
                    If Frm.ShowDialog = Windows.Forms.DialogResult.OK Then
                        Firstlanguagetxt.Text = Frm.Quota
                        Firstlanguagetxt.Tag = Frm.QuotaID
                    End If
                End Using
            End If
            If tost = Mediumtxt.Name Then
                Using Frm As New frmSEARCH
                    Frm.Query = "With T as (select Distinct(MediumofInstruction) as Data from master_student) " & _
                    "Select 0 as ID,Data From T where Data <>'' Order By Data"
                    If Frm.ShowDialog = Windows.Forms.DialogResult.OK Then
                        Mediumtxt.Text = Frm.Quota
                        Mediumtxt.Tag = Frm.QuotaID
                    End If
                End Using
            End If
            If tost = GraduateTxt.Name Then
                Using Frm As New frmSEARCH
                    ' With ORDER BY, 'FG' is listed before 'NON FG'.
                    Frm.Query = "With T as (Select 'FG' as Data Union All Select 'NON FG') " & _
                    "Select 0 as ID,Data From T where Data <>'' Order By Data"
                    If Frm.ShowDialog = Windows.Forms.DialogResult.OK Then
                        GraduateTxt.Text = Frm.Quota
                        GraduateTxt.Tag = Frm.QuotaID
                    End If
                End Using
            End If

            If tost = Promotetxt.Name Then
                Using Frm As New frmSEARCH
                    ' Two fixed admission types, listed as 'Lateral Entry' then 'Regular'.
                    Frm.Query = "With T as (Select 'Lateral Entry' as Data Union All Select 'Regular') " & _
                    "Select 0 as ID,Data From T where Data <>'' Order By Data"
                    If Frm.ShowDialog = Windows.Forms.DialogResult.OK Then
                        Promotetxt.Text = Frm.Quota
                        Promotetxt.Tag = Frm.QuotaID
                    End If
                End Using
            End If
        End If
    End Sub

    ''' <summary>
    ''' Shared Leave handler for the same boxes; it resets the background to white whenever focus
    ''' leaves one of them.
    ''' </summary>
    Private Sub Text_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Castetxt.leave, Phonetxt.Leave, AdmissionClass.Leave, Releaveclasstxt.Leave _
     , Releavedatetxt.Leave, Conducttxt.Leave, Subcastetxt.Leave, ADatetxt.Leave, Admissiontxt.Leave, Rollnotxt.Leave, Gendertxt.Leave, GraduateTxt.Leave, _
     Religiontxt.Leave, Firstlanguagetxt.Leave, Mediumtxt.Leave, Marksinfotxt.Leave, Coursedetails1txt.Leave, Course1txt.Leave, Othertransporttxt.Leave, busroutetxt.Leave, _
     Nametxt.Leave, Permanentaddresstxt.Leave, Presentaddresstxt.Leave, Fathertxt.Leave, Mothertxt.Leave, Fatherdetailstxt.Leave, Motherdetailstxt.Leave, _
     Busjoindatetxt.Leave, hosteljoindatetxt.Leave, hostelroomtxt.Leave, Tamilnametxt.Leave, TCAppliedtxt.Leave, TCIssuedtxt.Leave, _
     Scholarshiptxt.Leave, Promotetxt.Leave, Physicalstatustxt.Leave, MailIDTxt.Leave, DOBTxt.Leave, Identity1Markstxt.Leave, Identity2Markstxt.Leave, _
     Generaltxt.Leave, Registernotxt.Leave, Vocationaltxt.Leave, TMRCodeNotxt.Leave, _
     CertificateNotxt.Leave, aadhartxt.Leave, Incometxt.Leave, Studytxt.Leave, Bloodtxt.Leave, Citytxt.Leave

        sender.BACKCOLOR = Color.White
    End Sub

    ''' <summary>
    ''' Validation runs in a fixed order: duplicate admission number (new records only), roll
    ''' number, name, admission date, then the bus and hostel details. The first failure shows a
    ''' message and leaves the dialog open.
    ''' </summary>
    Private Sub BTNOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNOk.Click
        If Mode = "NEW" Then
            ' Checked only when Mode is "NEW", so editing an existing student skips it. Single
            ' quotes are doubled so names such as O'Neil stay inside the SQL literal.
            If SingleInteger("Select Count(*) From Master_Student Where AdmissionNo='" & Admissiontxt.Text.Replace("'", "''") & "'", False) <> 0 Then
                MsgBox("Roll No Already Exist")
                Exit Sub
            End If
        End If
        ' Gender and name are upper-cased before any check, so the boxes change even if validation
        ' then fails.
        Gendertxt.Text = Gendertxt.Text.ToUpper
        Nametxt.Text = Nametxt.Text.ToUpper
        ' Spaces are removed first, so a value made only of blanks counts as missing.
        If Rollnotxt.Text.Replace(" ", "") = "" Then
            MsgBox("Required Roll Number")
        Else
            If Nametxt.Text.Replace(" ", "") = "" Then
                MsgBox("Required Name")
            Else
                ' A DBNull Tag becomes "" so Val gets a string; an unset date then gives 0 and
                ' fails.
                If IsDBNull(ADatetxt.Tag) Then ADatetxt.Tag = ""
                If Val(ADatetxt.Tag) = 0 Then
                    MsgBox("Required Admission Date")
                Else
                    ' Bus fields are required only when the bus box is ticked. Missing parts are
                    ' gathered into one message; with both missing it reads " Required  Bus Date,
                    ' Bus Route ".
                    If buschk.CheckState = CheckState.Checked Then
                        Dim Err1 As String
                        Err1 = ""
                        If IsDBNull(Busjoindatetxt.Tag) Then Busjoindatetxt.Tag = ""
                        If Val(Busjoindatetxt.Tag) = 0 Then Err1 = Err1 + " Bus Date,"
                        If IsDBNull(busroutetxt.Tag) Then busroutetxt.Tag = ""
                        ' Route keys come from the F5 picker's QuotaID, so typing a route name by
                        ' hand leaves the Tag at 0 and fails this check.
                        If Val(busroutetxt.Tag) = 0 Then Err1 = Err1 + " Bus Route "
                        If Err1 <> "" Then
                            MsgBox(" Required " & Err1)
                            Exit Sub
                        End If
                    End If
                    ' Same pattern for the hostel: the join date and room are required only when
                    ' the hostel box is ticked, and the room key must come from the F5 picker.
                    If hostelchk.CheckState = CheckState.Checked Then
                        Dim Err1 As String
                        Err1 = ""
                        If IsDBNull(hosteljoindatetxt.Tag) Then hosteljoindatetxt.Tag = ""
                        If Val(hosteljoindatetxt.Tag) = 0 Then Err1 = Err1 + " Hostel Date,"
                        If IsDBNull(hostelroomtxt.Tag) Then hostelroomtxt.Tag = ""
                        If Val(hostelroomtxt.Tag) = 0 Then Err1 = Err1 + " Hostel Route "
                        If Err1 <> "" Then
                            MsgBox(" Required " & Err1)
                            Exit Sub
                        End If
                    End If
                    ' Nothing is saved here; OK just closes the dialog with an OK result after
                    ' every check has passed.
                    DialogResult = DialogResult.OK
                End If
            End If
        End If

    End Sub

    Private Sub BTNCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNCancel.Click
        DialogResult = DialogResult.Cancel
    End Sub
    
    ''' <summary>
    ''' Chooses a class, then a section of that class. The labels change only when both picks
    ''' succeed.
    ''' </summary>
    Private Sub LClass_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LClass.Click
        Dim IID As Integer = 0
        Dim CCName As String = ""
        Dim MoveFees As Boolean = False
        Using Frm As New frmSEARCH
            Frm.Query = "SELECT  ID,Name as Class,Remarks,ControllerName " & _
            " FROM [Master_Class]" & _
            " Where Name Like '#values#%' " & _
            " Order By ID"
            If Frm.ShowDialog = Windows.Forms.DialogResult.OK Then
                ' Reads the choice from LName, unlike the F5 pickers, which read Quota and
                ' QuotaID.
                CCName = Frm.LName.Text
                ' The Tag Object is converted implicitly to Integer, so a non-numeric Tag would
                ' throw here.
                IID = Frm.LName.Tag
            Else
                Exit Sub
            End If
        End Using

        ' No fee move for a class named TC, for an unsaved student (LID zero), or when the chosen
        ' class equals oldclass.
        If CCName.ToUpper <> "TC" Then
            If Val(LID.Text) <> 0 Then
                If oldclass <> IID Then
                    ' The fee move is only noted here. It is written to the database after a
                    ' section is chosen below, so cancelling the section pick leaves it undone.
                    MoveFees = True
                End If
            End If
        End If

        Using Frm As New frmSEARCH
            Frm.Query = "SELECT  ID,Name as Section,RoomNo,RoomName " & _
            " FROM [Master_Section]" & _
            " Where Name Like '#values#%' and Class='" & IID & "' " & _
            " Order By ID"
            If Frm.ShowDialog = Windows.Forms.DialogResult.OK Then
                If MoveFees Then
                    ' ClassChanged records that the database was changed, even though the dialog
                    ' may still be cancelled afterwards.
                    ChangeClass(oldclass, IID, Val(LID.Text))
                    ClassChanged = True
                End If
                ' Class and section labels are set together, so LSection always belongs to LClass.
                LClass.Text = CCName
                LClass.Tag = IID
                LSection.Text = Frm.LName.Text
                LSection.Tag = Frm.LName.Tag
            Else
                Exit Sub
            End If
        End Using
    End Sub
    ''' <summary>
    ''' Moves a student's fee rows from one class's fees to another's. Each old fee is matched to
    ''' the new class's fee with the same Description in the current financial year
    ''' (MAINFORM.Financialyear).
    ''' </summary>
    Sub ChangeClass(ByVal OldClass As Integer, ByVal newClass As Integer, ByVal StudID As Integer)
        Try
            Dim Dt As New DataTable
            Dim tr As Boolean = False
            Dt = Get_Datatable("SELECT ID,Description,GroupName ,Description,Amount " & _
            " FROM Master_Classfees where Class=" & OldClass & " And Financialyear='" & MAINFORM.Financialyear & "'")
            ' A class with no fees for the year gives no rows, so tr stays False and nothing
            ' further is written.
            For K As Integer = 0 To Dt.Rows.Count - 1
                ' Errors in one fee row are swallowed here, so that row is skipped and the loop
                ' carries on with the next.
                Try
                    Dim oldID As Integer = Val(Dt.Rows(K)(0))
                    Dim NewID As Integer = CInt(SingleString("Select ID from Master_Classfees where Class =" & newClass & " And Financialyear='" & MAINFORM.Financialyear & "'" & "  And Description ='" & Convert.ToString(Dt.Rows(K)(1)).Replace("'", "''") & "'"))
                    ' Example: old fee 12 "Tuition" in class 3 matches new fee 40 "Tuition" in
                    ' class 5. The student's rows pointing at 12 then point at 40, and take 40's
                    ' group and amount.
                    If NewID > 0 And oldID > 0 Then

                        Cmd_Execute("UPDATE  Master_StudentClassfees SET Classfees  =" & NewID & ",GroupName=(Select GroupName From Master_Classfees Where ID=" & NewID & ") ,Description='" & Convert.ToString(Dt.Rows(K)("Description")).Replace("'", "''") & "',Amount=(Select Amount From Master_Classfees Where ID=" & NewID & ") WHERE Student =" & StudID & " AND Classfees=" & oldID)
                        ' Receipt lines are repointed as well, so past payments follow the student
                        ' to the new fee IDs.
                        Cmd_Execute("UPDATE  Feesreceipt_Body SET Classfees =" & NewID & " WHERE Student =" & StudID & " AND Classfees =" & oldID)
                        tr = True
                    End If
                Catch ex As Exception

                End Try
            Next
            ' The student's class is updated only if at least one fee was remapped. Otherwise
            ' Master_Student keeps the old class.
            If tr = True Then
                Cmd_Execute("UPDATE  Master_Student SET Class =" & newClass & " WHERE ID =" & StudID)
                Cmd_Execute("UPDATE  Master_StudentClassfees SET Class =" & newClass & " WHERE Student =" & StudID)
                CMD_CLASSFEES_INSERT(StudID)
            End If
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Re-picks only the section, limited to the current class in LClass.Tag and to the first 20 by
    ''' ID.
    ''' </summary>
    Private Sub LSection_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LSection.Click
        Using Frm As New frmSEARCH
            Frm.Query = "SELECT top(20) ID,Name as Section " & _
            " FROM [Master_Section]" & _
            " Where Name Like '#values#%' and Class='" & LClass.Tag & "' " & _
            " Order By ID"
            If Frm.ShowDialog = Windows.Forms.DialogResult.OK Then
                LSection.Text = Frm.LName.Text
                LSection.Tag = Frm.LName.Tag
            Else
                Exit Sub
            End If
        End Using
    End Sub

    ''' <summary>
    ''' Fills the serial number label from the stored record for id. Any error is ignored and the
    ''' label keeps its current text.
    ''' </summary>
    Private Sub frmSTUDENTDATA_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            SerialNO.Text = SingleString("select SerialNo from master_student Where ID='" & id & "'")
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Puts the cursor in the admission number box each time the dialog appears.
    ''' </summary>
    Private Sub frmSTUDENT_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        Admissiontxt.Focus()
    End Sub

    Private Sub BTNOk_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles BTNOk.MouseHover, BTNCancel.MouseHover

    End Sub

    Private Sub BTNOk_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles BTNOk.Leave, BTNCancel.Leave

    End Sub



    ''' <summary>
    ''' Lets the user pick an image file; the PictureBox loads it from its path, and Tag keeps that
    ''' path.
    ''' </summary>
    Private Sub TImage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TImage.Click
        Using OFD As New OpenFileDialog
        OFD.Filter = "IMAGEFILES(*.jpg;*.gif;*.bmp;*.png;)|*.jpg;*.JPG;*.gif;*.bmp;*.png;"
        If OFD.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' The cast assumes the sender is a PictureBox, and only the one named TImage is
            ' updated.
            Dim tst As String = CType(sender, PictureBox).Name
            If tst = "TImage" Then
                TImage.ImageLocation = OFD.FileName
                TImage.Tag = OFD.FileName
            End If
        End If
        End Using
    End Sub
End Class
