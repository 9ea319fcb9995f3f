''' <summary>
''' Lets a user promote the students of one class for the year held in MAINFORM.Financialyear. On
''' load it reads the sections of the class in LClass.Tag and adds one checkbox column per section
''' after three fixed columns. It then fills one row per student of OldClassid who is not a new
''' admission and not already marked for that year, pre-ticking Promote and any section that
''' resembles the old one. Saving runs CheckIn to count and confirm, then writes one update per row.
''' OldClassid, OldClassname and Classname are read during Load, so they must be set before the form
''' is shown.
''' </summary>
Public Class frmClasschange
    Inherits System.Windows.Forms.Form

#Region "CLASS VARIABLES"
    Public Const WM_LBLKeyDown = &HA1
    Public Const HTCaption = 2
    ''' <summary>
    ''' Class id whose students are listed; it is compared as a quoted string in the student query.
    ''' </summary>
    Public OldClassid As Integer = 0
    Public OldClassname As String = ""
    ''' <summary>
    ''' When this is "TC", the section-name prefix is taken from OldClassname instead.
    ''' </summary>
    Public Classname As String = ""
#End Region
#Region "FORM DESIGN"
    Private Sub POINTSCUSTOMER_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LoadSUBPRODUCT()
    End Sub
    Private Sub ACCOUNTGROUP_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        ' 27 is the Escape key; setting DialogResult closes the form when it is shown as a dialog.
        If e.KeyCode = 27 Then
            Me.DialogResult = Windows.Forms.DialogResult.Cancel
        End If
    End Sub
    Sub LoadSUBPRODUCT()
        Try
            Dim DT3 As New DataTable
            Dim quer As String
            quer = 0
            If Classname = "TC" Then
                ' Val keeps only the leading number, e.g. "10 A" gives 10, so quer becomes "10".
                quer = Val(OldClassname)
            Else
                quer = Val(Classname)
            End If
            ' Finds sections whose name starts with that number, e.g. Name Like '10%'.
            DT3 = Get_Datatable("SELECT Name,ID,Class FROM Master_Section where Class =" & LClass.Tag & " And Name Like '" & quer & "%'")
            If DT3.Rows.Count = 0 Then
                ' With no prefix match, every section of the target class is offered.
                DT3 = Get_Datatable("SELECT Name,ID,Class FROM Master_Section where Class =" & LClass.Tag & " ")
            End If
            Me.DGV.Columns.Add("Oldclassname", "Oldclass")
            Me.DGV.Columns.Add("Studentname", "Student")
            Dim chk As New DataGridViewCheckBoxColumn
            chk.Name = "Promote"
            chk.HeaderText = "Promote"
            DGV.Columns.Add(chk)
            Me.DGV.Columns(0).FillWeight = 10
            Me.DGV.Columns(1).FillWeight = 40
            Me.DGV.Columns(2).FillWeight = 10
            Me.DGV.ReadOnly = False
            Me.DGV.Columns(0).ReadOnly = True
            Dim Fillvalue As Integer = 0
            ' Section columns share a total weight of 40, e.g. 3 sections give CInt(13.33) = 13
            ' each.
            If DT3.Rows.Count <> 0 Then
                Fillvalue = CInt(40 / DT3.Rows.Count)
            Else
                Fillvalue = 40
            End If

            For I = 0 To DT3.Rows.Count - 1
                Dim chk1 As New DataGridViewCheckBoxColumn
                chk1.Name = DT3.Rows(I)(0)
                chk1.HeaderText = DT3.Rows(I)(0)
                DGV.Columns.Add(chk1)
                ' Index I + 3 skips the three fixed columns; the Tag holds the section ID that
                ' BTNSave_Click writes.
                Me.DGV.Columns(I + 3).Tag = Val(DT3.Rows(I)(1))
                Me.DGV.Columns(I + 3).FillWeight = Fillvalue
                Me.DGV.Columns(I + 3).ReadOnly = False
                Me.DGV.Columns(I + 3).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            Next
            Dim Dts As New DataTable
            ' Columns come back as ID, display text, old section name and Class, ordered by
            ' section name.
            Dts = Get_Datatable("select ID,RollNo +' - '+Name +' - '+AdmissionNo as Student,(Select Name from Master_Section where M.Section=id) as Section,Class from Master_Student M where Class='" & OldClassid & "' AND (isNull(m.AdmissionType,'') <>'NEWADMISSION') And IsNull(CurrentACYear,'')<>'" & MAINFORM.Financialyear & "' Order by Section")
            For i = 0 To Dts.Rows.Count - 1
                Me.DGV.Rows.Add()
                ' The student ID is kept in the Tag of column 1, which BTNSave_Click reads as
                ' Cells(1).Tag.
                Me.DGV.Rows(i).Cells("Studentname").Tag = Dts.Rows(i)(0)
                Me.DGV.Rows(i).Cells("Studentname").Value = Dts.Rows(i)(1)
                Me.DGV.Rows(i).Cells("Oldclassname").Tag = Dts.Rows(i)(3)
                Me.DGV.Rows(i).Cells("Oldclassname").Value = Dts.Rows(i)(2)
                Me.DGV.Rows(i).Cells("Promote").Value = CheckState.Checked
                Try
                    Dim CID As String
                    ' For an old section "10 A", CID is "10" and Sname becomes "A" after stripping
                    ' the number and spaces.
                    CID = Val(Me.DGV.Rows(i).Cells("Oldclassname").Value)
                    Dim Sname As String
                    Sname = Replace(Replace(Me.DGV.Rows(i).Cells("Oldclassname").Value, CID, ""), " ", "")
                    ' Every section header containing Sname is ticked, so a short Sname can tick
                    ' several columns, which CheckIn then counts as a double class.
                    For j = 3 To Me.DGV.Columns.Count - 1
                        If Me.DGV.Columns(j).HeaderText.Contains(Sname) Then
                            Me.DGV.Rows(i).Cells(j).Value = CheckState.Checked
                        End If
                    Next
                Catch ex As Exception

                End Try

            Next
        Catch ex As Exception
            MsgBox("Unable to load the student list: " & ex.Message)
            ' Disabling Save keeps a partly built grid from being submitted.
            BTNSave.Enabled = False
        End Try
    End Sub
#End Region

    Private Sub BTNSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNSave.Click
        Dim IPresult As Boolean = False
        Dim UpdateFailed As Boolean = False
        If CheckIn() = False Then
            Exit Sub
        End If
        For i = 0 To Me.DGV.Rows.Count - 1
            Dim [ON] As Integer = 0
            ' The first ticked section wins; CheckIn has already rejected rows with more than one.
            For j = 3 To Me.DGV.Columns.Count - 1
                If Me.DGV.Rows(i).Cells(j).Value = CheckState.Checked Then
                    [ON] = Me.DGV.Columns(j).Tag
                    Exit For
                End If
            Next
            If Me.DGV.Rows(i).Cells("Promote").Value = CheckState.Checked Then
                ' A promoted row without a section is skipped here, though CheckIn refuses that
                ' case before this loop runs.
                If [ON] <> 0 Then
                    ' Moves the student to the target class and the chosen section, keeping the
                    ' old section name in LastClass with quotes doubled.
                    IPresult = Cmd_Execute("Update Master_Student SET CurrentACYear='" & MAINFORM.Financialyear & "',Class='" & LClass.Tag & "',Section='" & [ON] & "',Promotedstatus='1',AdmissionType='',LastClass='" & Replace("" & Me.DGV.Rows(i).Cells("Oldclassname").Value, "'", "''") & "'  Where ID='" & Val(Me.DGV.Rows(i).Cells(1).Tag) & "'")
                    If IPresult = False Then UpdateFailed = True
                End If
            Else
                ' Unpromoted students keep their class but are stamped with the year, so the load
                ' query no longer lists them.
                IPresult = Cmd_Execute("Update Master_Student SET CurrentACYear='" & MAINFORM.Financialyear & "',Promotedstatus='0',LastClass='" & Replace("" & Me.DGV.Rows(i).Cells("Oldclassname").Value, "'", "''") & "',AdmissionType=''  Where ID='" & Val(Me.DGV.Rows(i).Cells(1).Tag) & "'")
                If IPresult = False Then UpdateFailed = True
            End If
        Next
        ' IPresult holds only the result of the last update run; UpdateFailed records any failure.
        If IPresult = True And UpdateFailed = False Then
            ' With no rows, IPresult stays False and no message appears.
            MsgBox("Submitted successfully..")
        ElseIf UpdateFailed = True Then
            MsgBox("Some entries could not be updated.")
        End If
    End Sub
    ''' <summary>
    ''' Classifies each row: Promote with a section is a pass, neither is a fail, and exactly one of
    ''' the two is invalid and coloured red. Two or more sections count as a double class. It
    ''' returns False on any invalid or double row; otherwise it returns the user's Yes/No answer.
    ''' </summary>
    Function CheckIn() As Boolean
        Dim Passstudent As Integer = 0
        Dim FailStudent As Integer = 0
        Dim OtherStudent As Integer = 0
        Dim DoubleclassFound As Integer = 0
        For i = 0 To Me.DGV.Rows.Count - 1
            Dim [ON] As Boolean = False
            Dim ONCount As Integer = 0
            Dim Ostatus As String
            For j = 3 To Me.DGV.Columns.Count - 1
                Ostatus = Me.DGV.Columns(j).Name
                If Me.DGV.Rows(i).Cells(j).Value = CheckState.Checked Then
                    [ON] = True
                    ONCount += 1
                End If
            Next
            ' Red is not reset here when a row is later corrected.
            If (Me.DGV.Rows(i).Cells("Promote").Value = CheckState.Checked And [ON] = False) Or (Me.DGV.Rows(i).Cells("Promote").Value = CheckState.Unchecked And [ON] = True) Then
                Me.DGV.Rows(i).DefaultCellStyle.ForeColor = Color.Red
                OtherStudent += 1
            End If
            If Me.DGV.Rows(i).Cells("Promote").Value = CheckState.Checked And [ON] = True Then
                Passstudent += 1
            End If
            If Me.DGV.Rows(i).Cells("Promote").Value = CheckState.Unchecked And [ON] = False Then
                FailStudent += 1
            End If
            If ONCount >= 2 Then
                DoubleclassFound += 1
            End If
        Next
        MsgBox("Pass:" & Passstudent & vbCrLf & "Fail:" & FailStudent & vbCrLf & "Invalid:" & OtherStudent & vbCrLf & "Double Class Checked:" & DoubleclassFound)
        If OtherStudent <> 0 Or DoubleclassFound <> 0 Then
            MsgBox(OtherStudent & " Invalid Details Found,Please Correct IT")
            Return False
        End If
        If MsgBox("Are You Sure Update Entries To " & MAINFORM.Financialyear & "?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Return True
        Else
            Return False
        End If
    End Function

    Private Sub DGV_CellValueChanged(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGV.CellValueChanged
        Try

            ' Mono raises CellValueChanged again for an equal value, so a cell already holding a CheckState is left alone.
            If TypeOf Me.DGV.CurrentRow.Cells(e.ColumnIndex).Value Is CheckState Then Exit Sub
            ' Columns 0 and 1 hold text; only Promote and the section columns are turned into a
            ' CheckState.
            If e.ColumnIndex >= 2 Then
                If Val(Me.DGV.CurrentRow.Cells(e.ColumnIndex).Value) = 0 Then
                    ' Assigning a CheckState raises this event again, and the type check above
                    ' ends that second call.
                    Me.DGV.CurrentRow.Cells(e.ColumnIndex).Value = CheckState.Unchecked
                Else
                    Me.DGV.CurrentRow.Cells(e.ColumnIndex).Value = CheckState.Checked
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub DGV_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGV.CellContentClick

    End Sub
End Class
