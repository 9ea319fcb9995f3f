' Partial form code for taking a cash receipt against a fee amount. Typing in TCashreceipt
' recomputes either a balance still due or a refund. End or Home then saves, with or without
' printing, but only once the balance is zero. F2 cycles the payment mode through account IDs that
' ModeDetails loads into ModeList, so ModeDetails must run first. Template lays out PGrid from
' stored per-column settings.
Imports System.Math
Imports System.Data.SqlClient
Partial Public Class frmCASHRECEIPT
    Inherits System.Windows.Forms.Form

    Public WithEvents Label47 As System.Windows.Forms.Label
    Private WithEvents Admissiontxt As System.Windows.Forms.Label
    Private WithEvents Label48 As System.Windows.Forms.Label
    Public WithEvents Label49 As System.Windows.Forms.Label
    Private WithEvents Label35 As System.Windows.Forms.Label
    Private WithEvents Label19 As System.Windows.Forms.Label
    Public WithEvents Label44 As System.Windows.Forms.Label
    Private WithEvents LTotalBalance As System.Windows.Forms.Label
    Public WithEvents Label51 As System.Windows.Forms.Label
    Private WithEvents LBalance As System.Windows.Forms.Label
    Private WithEvents Label14 As System.Windows.Forms.Label
    Private WithEvents Label13 As System.Windows.Forms.Label
    Private WithEvents BTNAdmissionNO As System.Windows.Forms.Label
    Public WithEvents Label28 As System.Windows.Forms.Label
    Private WithEvents LMode As System.Windows.Forms.Label
    Public WithEvents Label59 As System.Windows.Forms.Label
    Public WithEvents TSType As System.Windows.Forms.Label
    Private WithEvents LAmount As System.Windows.Forms.Label
    Private WithEvents Label54 As System.Windows.Forms.Label
    Private WithEvents LDDInfo As System.Windows.Forms.Label
    Private WithEvents Label37DD As System.Windows.Forms.Label
    Private WithEvents LLastamount As System.Windows.Forms.Label
    Private WithEvents Label57 As System.Windows.Forms.Label
    Public WithEvents Label58 As System.Windows.Forms.Label
    Private WithEvents LRefund As System.Windows.Forms.Label
    Private WithEvents Label21 As System.Windows.Forms.Label

    Private Sub TCashreceipt_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TCashreceipt.GotFocus
        TCashreceipt.BackColor = Color.Orange
    End Sub

    Private Sub TCashreceipt_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TCashreceipt.KeyDown
        If e.KeyCode = Keys.End Then
            ' LBalance is written by TCashreceipt_TextChanged, so saving waits until the received
            ' cash covers the whole amount.
            If Val(LBalance.Text) = 0 Then
                BTNSave_Click(sender, e, "PRINT")
            End If
        ElseIf e.KeyCode = Keys.Home Then
            If Val(LBalance.Text) = 0 Then
                BTNSave_Click(sender, e, "")
            End If
        End If
    End Sub

    Private Sub TCashreceipt_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TCashreceipt.Leave
        TCashreceipt.BackColor = Color.White
    End Sub

    Private Sub TCashreceipt_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TCashreceipt.TextChanged
        Dim Tot As Decimal
        ' For example, amount 500 and received 300 gives balance 200, while received 600 gives Tot
        ' -100, so the balance is 0 and the refund is 100.
        Tot = Val(LAmount.Text) - Val(TCashreceipt.Text)
        ' Both labels are reset first so that only one of them ever holds a nonzero value.
        LBalance.Text = 0
        LRefund.Text = 0
        If Tot >= 0 Then
            LBalance.Text = Tot
        Else
            LRefund.Text = Abs(Tot)
        End If
    End Sub

    Private Sub frmCASHRECEIPT_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.F9 Then
            BTNStudent_Click(sender, e)
        End If
        If e.KeyCode = Keys.F5 Then
            BTNAdmissionNO_Click(sender, e)
        End If
        If e.KeyCode = Keys.End Then
            TCashreceipt.Focus()
        End If
        If e.KeyCode = Keys.Enter Then
            PGrid.Focus()
        End If
        If e.KeyCode = Keys.F2 Then
            Try
                ' LMode.Name serves as the running index into ModeList; with three modes, index 2
                ' steps to 3, which is not less than the count, so it wraps to 0.
                LMode.Name = Val(LMode.Name) + 1
                If ModeList.Count <= Val(LMode.Name) Then
                    LMode.Name = 0
                End If
                ' Tag keeps the account ID, and the name is looked up with quotes doubled for the
                ' SQL literal; an empty ModeList makes this throw, and the empty Catch leaves the
                ' label text unchanged.
                LMode.Tag = ModeList(Val(LMode.Name))
                LMode.Text = General_Class.SingleString("Select Name from Master_Account Where ID='" & Replace(CStr(LMode.Tag), "'", "''") & "'")
                ' Modes other than the cash account are shown in orange-red to flag a non-cash
                ' receipt.
                If LMode.Text = "CASH IN HAND" Then
                    LMode.ForeColor = Color.Black
                Else
                    LMode.ForeColor = Color.OrangeRed
                End If
            Catch ex As Exception
            End Try
        End If
        If e.KeyCode = Keys.F3 Then
            CASHINHAND()
        End If
    End Sub


    Sub ModeDetails()
        Dim dt As New DataTable
        ModeList.Clear()
        ' Only non-group accounts of types 1 and 5 are kept, ordered by ID, so F2 cycles in a
        ' stable order.
        dt = General_Class.Get_Datatable(" SELECT ID FROM MASTER_ACCOUNT WHERE ACCOUNTTYPE IN (1,5)  AND ISGROUP=0 Order By ID")
        For I As Integer = 0 To dt.Rows.Count - 1
            ModeList.Add(dt.Rows(I).Item(0))
        Next
    End Sub

    Sub Template()
        ' Abs turns a negative setting into its positive value.
        MAINFORM.SERIALNO_RECEIPT_BILL = Abs(Val(MAINFORM.GENERAL_OPTIONS_1("SERIALNO_RECEIPT_BILL")))
        ' Every column is hidden first, so only fields listed in GridAdjustment end up visible.
        For I As Integer = 0 To PGrid.ColumnCount - 1
            PGrid.Columns(I).Visible = False
        Next
        Dim dt As New DataTable
        dt = General_Class.Get_Datatable("Select Field,Width,ISNull(Visiblity,'True') As Visiblity,LabelName,Display_At,IsNull(REadonlyfield,0) as Readonlyfield From GridAdjustment Where GridName='FEESRECEIPT' Order By Display_At")
        For I As Integer = 0 To dt.Rows.Count - 1
            ' Each row is wrapped on its own, so a field naming no grid column is skipped without
            ' stopping the remaining rows.
            Try
                PGrid.Columns.Item(dt.Rows(I)(0)).Width = Val(dt.Rows(I)(1))
                ' A null Visiblity arrives as the string 'True' from ISNull and converts to a
                ' visible column.
                PGrid.Columns.Item(dt.Rows(I)(0)).Visible = dt.Rows(I)(2)
                PGrid.Columns.Item(dt.Rows(I)(0)).HeaderText = dt.Rows(I)(3)
                PGrid.Columns.Item(dt.Rows(I)(0)).DisplayIndex = Val(dt.Rows(I)(4))
                ' Any nonzero Readonlyfield makes the column read-only, and null counts as 0.
                PGrid.Columns.Item(dt.Rows(I)(0)).ReadOnly = Val(dt.Rows(I)(5))
                PGrid.Columns.Item(dt.Rows(I)(0)).SortMode = DataGridViewColumnSortMode.NotSortable
            Catch ex As Exception
            End Try
        Next
        ' The flags record the checkbox visibility as it stands after the layout is applied.
        If Chkselect.Visible = True Then ChkSelectVisible = True Else ChkSelectVisible = False
        If Receipt.Visible = True Then ChkReceiptVisible = True Else ChkReceiptVisible = False
    End Sub

End Class
