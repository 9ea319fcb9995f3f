''' <summary>
''' Hosts one child view at a time inside BodyPNL, either a subject list or a mark list, and uses
''' the Subj and MarkJ flags to remember which one is showing. Class and section are chosen through
''' chained search dialogs, and the chosen IDs are kept in the Tag of LClass and LSection. When the
''' selection changes, or after the subject dialog closes, the active view is rebuilt so it picks up
''' the new IDs. New exam subjects are inserted into Master_Examsubject only while the subject view
''' is active and only when no matching row exists.
''' </summary>
Public Class frmExammaster
    Public Const WM_LBLKeyDown = &HA1
    Public Const HTCaption = 2
    Dim Category As String = ""
    ''' <summary>
    ''' Becomes 1 on load when the SET_FINANCIAL_YEAR_IN_FEES option is numerically 1, and otherwise
    ''' stays 0.
    ''' </summary>
    Dim Set_FinancialYear As Integer = 0
    ''' <summary>
    ''' Subj and MarkJ are both 0 until a view button is used, after which BTNSubject_Click and
    ''' BTNaddMark_Click leave exactly one of them at 1.
    ''' </summary>
    Dim Subj As Integer = 0
    Dim MarkJ As Integer = 0

    ''' <summary>
    ''' Adds a subject view to the panel without clearing existing children, setting ClassID or
    ''' changing the view flags.
    ''' </summary>
    Public Sub addSubjectform()
        Try
            Dim ADDTask As New frmshowSubject With {.TopLevel = False}
            Me.BodyPNL.Controls.Add(ADDTask)
            ADDTask.Show()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub frmFeesAssign_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Val yields 0 for non-numeric text, so only a value that reads as the number 1 sets
            ' the flag, and any lookup error is ignored.
            If Val(MAINFORM.GENERAL_OPTIONS_1("SET_FINANCIAL_YEAR_IN_FEES")) = 1 Then
                Set_FinancialYear = 1
            End If
        Catch ex As Exception

        End Try
        Try
            LFinancialYear.Text = MAINFORM.Financialyear
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Has no Handles clause, so it runs only if wired elsewhere, and simply reruns the load logic.
    ''' </summary>
    Private Sub LStatus_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        frmFeesAssign_Load(sender, e)
    End Sub

    Private Sub BTN_addSubject_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_addSubject.Click
        ' Subj is set to 1 only by BTNSubject_Click, so adding a subject works only while the
        ' subject view is current.
        If Subj = 0 Then
            Exit Sub
        End If
        Using ADDCls As New frmADDExamsubject()
            If ADDCls.ShowDialog() = Windows.Forms.DialogResult.OK Then
                ' Doubling quotes keeps the text inside the SQL literal, so O'Neil is sent as
                ' O''Neil.
                Dim SubjectName As String = Replace(ADDCls.Nametxt.Text, "'", "''")
                Dim SubjectCode As String = Replace(ADDCls.Subjectcodetxt.Text, "'", "''")
                Dim SubjectRemarks As String = Replace(ADDCls.Remarkstxt.Text, "'", "''")
                ' The duplicate test matches name, class and code together, so the same name with
                ' a different code still inserts.
                If General_Class.SingleInteger("Select Count(*) From Master_Examsubject Where Name='" & SubjectName & "' And Class='" & LClass.Tag & "' And Subjectcode='" & SubjectCode & "'", False) = 0 Then
                    ' Min and Max pass through Val, so "35.5" stays 35.5 while "abc" becomes 0.
                    General_Class.Cmd_Execute("Insert Into Master_Examsubject([Name],[Subjectcode],[Min],[Max],[Remarks],Class)Values('" & SubjectName & "','" & SubjectCode & "','" & Val(ADDCls.MinMarktxt.Text) & "','" & Val(ADDCls.MaxMarktxt.Text) & "','" & SubjectRemarks & "','" & LClass.Tag & "')")
                    If Subj = 1 Then
                        ' Rebuilds the subject view so the new row shows.
                        BTNSubject_Click(sender, e)
                    End If
                End If
            End If
        End Using
    End Sub

    Private Sub LClass_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LClass.Click
        Dim ClassID As Integer = 0
        Dim Class_Name As String = ""
        ' The class is picked first, and cancelling here returns before anything on the form
        ' changes.
        Using ADDCls As New frmSEARCH()
            ADDCls.Query = "SELECT  ID,Name as Class,Remarks,ControllerName  FROM [Master_Class] Where Name Like '#values#%'  Order By ID"
            If ADDCls.ShowDialog() = Windows.Forms.DialogResult.OK Then
                Class_Name = ADDCls.LName.Text
                ClassID = Val(ADDCls.LName.Tag)
            Else
                Exit Sub
            End If
        End Using
        Try
            Using ADDCls As New frmSEARCH()
                ' Sections are limited to the chosen class, and LClass is updated only once a
                ' section is also picked, so a cancel keeps the old class and section paired.
                ADDCls.Query = "SELECT  ID,Name as Section,RoomNo,RoomName  FROM [Master_Section] Where Name Like '#values#%' and Class='" & ClassID & "'  Order By ID"

                If ADDCls.ShowDialog() = Windows.Forms.DialogResult.OK Then
                    LClass.Text = Class_Name
                    LClass.Tag = ClassID
                    LSection.Text = ADDCls.LName.Text
                    LSection.Tag = ADDCls.LName.Tag
                Else
                    Exit Sub
                End If
            End Using
        Catch ex As Exception

        End Try

        ' Refreshes whichever view is active so it reflects the new class and section.
        Try
            If Subj = 1 Then
                BTNSubject_Click(sender, e)
            End If
        Catch ex As Exception

        End Try
        Try
            If MarkJ = 1 Then
                BTNaddMark_Click(sender, e)
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub BTNSubject_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNSubject.Click
        Try
            Dim ADDTask As New frmshowSubject With {.TopLevel = False}
            ' Disposing a child removes it from Controls, so the loop walks backwards to avoid
            ' skipping entries as indexes shift.
            For i As Integer = Me.BodyPNL.Controls.Count - 1 To 0 Step -1
                Me.BodyPNL.Controls(i).Dispose()
            Next
            Me.BodyPNL.Controls.Clear()
            Me.BodyPNL.Controls.Add(ADDTask)
            ' The class ID is set after Add but before Show.
            ADDTask.ClassID = LClass.Tag
            ADDTask.Show()
            Subj = 1
            MarkJ = 0
        Catch ex As Exception

        End Try
    End Sub

    Private Sub BTNaddMark_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNaddMark.Click
        Try
            Dim ADDTask As New frmMarklist With {.TopLevel = False}
            ' The IDs are assigned before Show, so the mark list already has them when its Load
            ' runs.
            ADDTask.LExamname = Val(LExamname.Tag)
            ADDTask.LClass = Val(LClass.Tag)
            ADDTask.LSection = Val(LSection.Tag)
            For i As Integer = Me.BodyPNL.Controls.Count - 1 To 0 Step -1
                Me.BodyPNL.Controls(i).Dispose()
            Next
            Me.BodyPNL.Controls.Clear()
            Me.BodyPNL.Controls.Add(ADDTask)
            ADDTask.Show()
            MarkJ = 1
            Subj = 0
        Catch ex As Exception

        End Try

    End Sub

    Private Sub LSection_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LSection.Click
        Try
            Using ADDCls As New frmSEARCH()
                ' Sections are filtered by whatever class ID LClass currently holds.
                ADDCls.Query = "SELECT  ID,Name as Section,RoomNo,RoomName  FROM [Master_Section] Where Name Like '#values#%' and Class='" & LClass.Tag & "'  Order By ID"

                If ADDCls.ShowDialog() = Windows.Forms.DialogResult.OK Then

                    LSection.Text = ADDCls.LName.Text
                    LSection.Tag = ADDCls.LName.Tag
                Else
                    Exit Sub
                End If
            End Using
        Catch ex As Exception

        End Try
        Try
            ' Only the mark view is refreshed, since it takes the section ID and the subject view
            ' does not.
            If MarkJ = 1 Then
                BTNaddMark_Click(sender, e)
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub BTN_addClassSubject_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_addClassSubject.Click
        Try
            Using ADD As New frmGeneralSubject
                ADD.LType.Text = "Subject"
                ADD.BTN_addFees.Text = "add Subject"
                ADD.ShowDialog()
            End Using
        Catch ex As Exception

        End Try
        ' At most one of these two refreshes runs, because only one flag is 1 at a time.
        Try
            If Subj = 1 Then
                BTNSubject_Click(sender, e)
            End If
        Catch ex As Exception

        End Try
        Try
            If MarkJ = 1 Then
                BTNaddMark_Click(sender, e)
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The exam dialog does not trigger any refresh of the panel views.
    ''' </summary>
    Private Sub BTN_AddExam_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_AddExam.Click
        Try
            Using ADD As New frmaddExamInfo
                ADD.LType.Text = "Exam"
                ADD.BTN_addFees.Text = "add Exam"
                ADD.ShowDialog()
            End Using
        Catch ex As Exception

        End Try

    End Sub

End Class
