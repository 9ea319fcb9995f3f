''' <summary>
''' Builds an editable mark grid for one exam, with a read-only student column and one column per
''' subject of the class. Column Tags hold subject IDs and first-cell Tags hold student IDs. Each
''' mark cell's Tag holds its Exams_Marklist ID. Each column tooltip holds "Min-Max". Loading fills
''' in the marks and shows ones below the minimum in red. Ending an edit limits the value to the
''' range, recolours it and saves it.
''' </summary>
Public Class frmMarklist
    Public Const WM_LBLKeyDown As Integer = &HA1I
    Public Const HTCaption As Integer = &H2I
    ''' <summary>
    ''' LoadSUBPRODUCT reads these values on Load, so they must be set before the form is shown.
    ''' </summary>
    Public LClass As Integer = 0
    Public LExamname As Integer = 0
    Public LSection As Integer = 0
    Private Sub POINTSCUSTOMER_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LoadSUBPRODUCT()

    End Sub
    Private Sub ACCOUNTGROUP_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub
    Sub LoadSUBPRODUCT()
        Try
            Dim DT As New DataTable
            DT = Get_Datatable("SELECT Name+'-'+SubjectCode as Name,ID, Min,Max FROM Master_ExamsubjecT where Class =" & LClass)
            DGV.Columns.Add("Studentname", "Student")
            DGV.Columns(0).FillWeight = 30
            DGV.ReadOnly = False
            DGV.Columns(0).ReadOnly = True
            ' The student column has weight 30 and the subjects share 70. With four subjects,
            ' CInt(70 / 4) gives 18 each.
            Dim Fillwidth As Integer = If(DT.Rows.Count > 0, CInt(70 / DT.Rows.Count), 0)
            For S As Integer = 0 To DT.Rows.Count - 1
                DGV.Columns.Add(DT.Rows(S)(0), DT.Rows(S)(0))
                DGV.Columns(S + 1).Tag = Val(DT.Rows(S)(1))
                DGV.Columns(S + 1).FillWeight = Fillwidth
                DGV.Columns(S + 1).ReadOnly = False
                DGV.Columns(S + 1).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                ' Holds "Min-Max", for example "35-100". Val reads this text for the minimum, and
                ' the edit handler splits it for the maximum.
                DGV.Columns(S + 1).ToolTipText = Val(DT.Rows(S)(2)).ToString & "-" & Val(DT.Rows(S)(3)).ToString
            Next
            Dim DTTT As New DataTable
            DTTT = Get_Datatable("select ID,RollNo +' - '+Name +' - '+AdmissionNo as Student from Master_Student  where Section='" & LSection & "' Order By name")
            For Q As Integer = 0 To DTTT.Rows.Count - 1
                DGV.Rows.Add()
                DGV.Rows(Q).Cells("Studentname").Tag = DTTT.Rows(Q)(0)
                DGV.Rows(Q).Cells("Studentname").Value = DTTT.Rows(Q)(1)
            Next

            For r As Integer = 0 To DGV.Rows.Count - 1
                For k As Integer = 1 To DGV.Columns.Count - 1
                    ' The Tag holds the ID of an existing mark, or zero when there is none. The
                    ' edit handler uses it to choose between insert and update.
                    DGV.Rows(r).Cells(k).Tag = SingleInteger("Select ID from Exams_Marklist Where Student='" & Val(DGV.Rows(r).Cells("Studentname").Tag) & "' And Exam='" & Val(LExamname) & "' And Subject='" & Val(DGV.Columns(k).Tag) & "'", False)
                    If Val(DGV.Rows(r).Cells(k).Tag) Then
                        DGV.Rows(r).Cells(k).Value = Val(SingleDecimal("Select Mark from Exams_Marklist Where Student='" & Val(DGV.Rows(r).Cells("Studentname").Tag) & "' And Exam='" & Val(LExamname) & "' And Subject='" & Val(DGV.Columns(k).Tag) & "'"))
                        Dim FF As Decimal = Val(DGV.Rows(r).Cells(k).Value)
                        ' Val stops at the '-', so for "35-100" the mark is compared with 35.
                        If FF < Val(DGV.Columns(k).ToolTipText) Then
                            DGV.Rows(r).Cells(k).Style.ForeColor = Color.Red
                        End If
                    End If
                Next
            Next
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub
    Private Sub DGV_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGV.CellEndEdit
        Try
            Dim sr As Integer = e.RowIndex
            Dim sc As Integer = e.ColumnIndex
            Dim KK As String() = DGV.Columns(sc).ToolTipText.ToString.Split("-")
            ' A value below zero or above the maximum becomes 0. With "35-100", an entry of 120
            ' becomes 0 and then shows red.
            If Val(DGV.Rows(sr).Cells(sc).Value) < 0 Or Val(DGV.Rows(sr).Cells(sc).Value) > Val(KK(1)) Then DGV.Rows(sr).Cells(sc).Value = 0
            If KK(0) > Val(DGV.Rows(sr).Cells(sc).Value) Then
                DGV.Rows(sr).Cells(sc).Style.ForeColor = Color.Red
            Else
                DGV.Rows(sr).Cells(sc).Style.ForeColor = Color.Blue
            End If
            Dim flag As Boolean = False
            If Val(DGV.Rows(sr).Cells(sc).Tag) = 0 Then
                flag = Cmd_Execute("Insert Into Exams_Marklist([Exam],[Student],[Subject],[Mark],[Remarks])Values('" & LExamname & "','" & DGV.Rows(sr).Cells(0).Tag & "','" & DGV.Columns(sc).Tag & "','" & Val(DGV.Rows(sr).Cells(sc).Value) & "','')")
                ' Reading the new ID back into the Tag makes a later edit of this cell update the
                ' row instead of inserting another.
                DGV.Rows(sr).Cells(sc).Tag = SingleInteger("Select ID From Exams_Marklist Where Exam='" & LExamname & "' And Student='" & DGV.Rows(sr).Cells(0).Tag & "' And Subject='" & DGV.Columns(sc).Tag & "'", False)
            Else
                flag = Cmd_Execute("Update Exams_Marklist SET Mark='" & Val(DGV.Rows(sr).Cells(sc).Value) & "'  Where ID='" & Val(DGV.Rows(sr).Cells(sc).Tag) & "'")
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try

    End Sub
End Class
