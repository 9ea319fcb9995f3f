' Lists every student of one class (LClass.Tag) in a grid whose first three columns are fixed and
' whose remaining columns are checkboxes, one per section of that class, each tagged with the
' section ID. Loading pre-ticks the section matching each student's current one. Saving runs
' CheckIn first, which demands exactly one ticked section per row plus a yes/no confirmation, then
' writes each row's ticked section ID into the student's Section. All section logic counts columns
' from index 3, so the three fixed columns must be added before the section columns.
Imports System.Data.SqlClient
Public Class frmSectionchange

    Public Const WM_LBLKeyDown As Integer = &HA1
    Public Const HTCaption As Integer = 2


    Private Sub POINTSCUSTOMER_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LoadSUBPRODUCT()
    End Sub

    Private Sub ACCOUNTGROUP_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.Escape Then

            Me.DialogResult = Windows.Forms.DialogResult.Cancel
        End If
    End Sub


    Sub LoadSUBPRODUCT()
        Try

            Dim ds9 As New DataTable
            ds9 = New DataTable
            ' Column 0 holds the section name, used as the column name and header, and column 1
            ' holds the section ID.
            ds9 = General_Class.Get_Datatable("SELECT Name,ID,Class FROM Master_Section where Class =" & LClass.Tag)
            DGV.Columns.Add("Oldclassname", "Oldclass")
            DGV.Columns.Add("Studentname", "Student")
            DGV.Columns.Add("Promote", "Promote")
            DGV.Columns(0).FillWeight = 10
            DGV.Columns(1).FillWeight = 40
            DGV.Columns(2).FillWeight = 10
            DGV.ReadOnly = False
            DGV.Columns(0).ReadOnly = True
            ' With four sections the weight is 40 / 4 = 10. With no sections the division gives
            ' Infinity, the Integer conversion throws, and the outer Catch disables Save.
            Dim SSP As Integer = 40 / ds9.Rows.Count
            For I11 As Integer = 0 To ds9.Rows.Count - 1
                Dim CKSITEM As DataGridViewCheckBoxColumn = New DataGridViewCheckBoxColumn()

                CKSITEM.Name = ds9.Rows(I11)(0)
                CKSITEM.HeaderText = ds9.Rows(I11)(0)
                DGV.Columns.Add(CKSITEM)
                ' The section ID stored here is what BTNSave_Click writes to the student row.
                DGV.Columns(I11 + 3).Tag = Val(ds9.Rows(I11)(1))
                DGV.Columns(I11 + 3).FillWeight = SSP
                DGV.Columns(I11 + 3).ReadOnly = False
                DGV.Columns(I11 + 3).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            Next

            Dim ds8 As New DataTable
            ds8 = New DataTable
            ds8 = General_Class.Get_Datatable("select ID,RollNo +' - '+Name +' - '+AdmissionNo as Student,(Select Name from Master_Section where M.Section=id) as Section,Class from Master_Student M where Class='" & LClass.Tag & "' Order by Section")

            For i1 As Integer = 0 To ds8.Rows.Count - 1
                DGV.Rows.Add()
                ' This tag carries the student ID, which the save reads back as Cells(1).Tag.
                DGV.Rows(i1).Cells("Studentname").Tag = ds8.Rows(i1)(0)
                DGV.Rows(i1).Cells("Studentname").Value = ds8.Rows(i1)(1)
                DGV.Rows(i1).Cells("Oldclassname").Tag = ds8.Rows(i1)(3)
                DGV.Rows(i1).Cells("Oldclassname").Value = ds8.Rows(i1)(2)

                ' Promote sits at index 2, below the section range, so neither CheckIn nor the
                ' save reads it.
                DGV.Rows(i1).Cells("Promote").Value = CheckState.Checked

                Try
                    ' For a section named "10 A", Val gives 10, so a12 is "10" and c12 is "A".
                    ' Every section header containing "A" is then ticked, which can tick several
                    ' columns.
                    Dim a12 As String = Val(DGV.Rows(i1).Cells("Oldclassname").Value)
                    Dim c12 As String = Replace(Replace(CStr(DGV.Rows(i1).Cells("Oldclassname").Value), a12, ""), " ", "")

                    For I11 As Integer = 3 To DGV.Columns.Count - 1
                        If DGV.Columns(I11).HeaderText.Contains(c12) Then
                            DGV.Rows(i1).Cells(I11).Value = CheckState.Checked
                        End If
                    Next
                Catch ex As Exception

                End Try


            Next

        Catch ex As Exception
            MsgBox("Unable to load the student list: " & ex.Message)
            BTNSave.Enabled = False
        End Try
    End Sub


    Private Sub BTNSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNSave.Click
        If (CheckIn() = False) Then Exit Sub
        Dim answerislessedit As Boolean = False
        Dim UpdateFailed As Boolean = False
        For i1 As Integer = 0 To DGV.Rows.Count - 1
            Dim NEWSTITEMID As Integer = 0
            For i As Integer = 3 To DGV.Columns.Count - 1
                ' Only the first ticked column counts; CheckIn has already rejected rows with two
                ' or more ticks.
                If CBool(DGV.Rows(i1).Cells(i).Value) Then
                    NEWSTITEMID = DGV.Columns(i).Tag : Exit For
                End If
            Next
            ' An ID of 0 means no column was ticked, so the row is skipped.
            If NEWSTITEMID <> 0 Then
                ' answerislessedit holds only the last update's result; UpdateFailed records any failure.
                answerislessedit = General_Class.Cmd_Execute("Update Master_Student SET Section='" & NEWSTITEMID & "'  Where ID='" & Val(DGV.Rows(i1).Cells(1).Tag) & "'")
                If answerislessedit = False Then UpdateFailed = True
            End If

        Next
        If answerislessedit = True And UpdateFailed = False Then MsgBox("Submitted successfully..")
        If UpdateFailed = True Then MsgBox("Some entries could not be updated.")

    End Sub

    Public Function CheckIn() As Boolean
        Dim InvalidCount As Integer = 0, ReTry As Integer = 0, DuplicationCount As Integer = 0
        For i1 As Integer = 0 To DGV.Rows.Count - 1
            Dim Validation As Boolean = False : Dim SccessCnt As Integer = 0
            For i As Integer = 3 To DGV.Columns.Count - 1
                ' A click leaves True in the cell and the load leaves CheckState.Checked; both count as ticked.
                If CBool(DGV.Rows(i1).Cells(i).Value) Then
                    Validation = True : SccessCnt += 1
                End If
            Next
            ' Rows with no tick turn red. Double-ticked rows are only counted, not coloured.
            If Validation = False Then DGV.Rows(i1).DefaultCellStyle.ForeColor = Color.Red : InvalidCount += 1
            If SccessCnt >= 2 Then DuplicationCount += 1


        Next
        ' This summary always appears, even when both counts are zero.
        MsgBox("Invalid:" & InvalidCount & vbNewLine & "Double Class Checked:" & DuplicationCount)
        If InvalidCount <> 0 Or DuplicationCount <> 0 Then
            MsgBox(InvalidCount & " Invalid Details Found,Please Correct IT")
            Return False
        End If
        ' Only a Yes answer lets the save proceed.
        If MsgBox("Are You Sure Update Entries?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Return True
        Else
            Return False
        End If

    End Function

  
End Class
