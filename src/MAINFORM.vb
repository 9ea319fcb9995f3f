Imports System.Data.SqlClient

Public Class MAINFORM
    Public Financialyear As String = ""
    ' The General_Settings rows by Description (SERIALNO_RECEIPT_BILL, DATEFIXED, MANUALDATE, Stop_TC_Show, ...).
    Public GENERAL_OPTIONS_1 As New Hashtable(StringComparer.OrdinalIgnoreCase)
    Public SERIALNO_RECEIPT_BILL As Integer = 0

    ''' <summary>Checks the user against Master_User and loads the options; False on a wrong name or password.</summary>
    Public Function SignIn(ByVal Name As String, ByVal Password As String) As Boolean
        Dim DT As New DataTable
        Using DA As New SqlDataAdapter("Select ID,UserType From Master_User Where Username=@Name And Password=@Password", Con_Open)
            DA.SelectCommand.Parameters.AddWithValue("@Name", Name)
            DA.SelectCommand.Parameters.AddWithValue("@Password", Password)
            DA.Fill(DT)
        End Using
        If DT.Rows.Count = 0 Then Return False
        Username.Text = Name
        Username.Tag = DT.Rows(0).Item("ID")
        Usertype.Text = DT.Rows(0).Item("UserType").ToString
        GENERAL_OPTIONS_1.Clear()
        For Each R As DataRow In Get_Datatable("Select Description,Value1 From General_Settings").Rows
            GENERAL_OPTIONS_1(R.Item("Description").ToString) = R.Item("Value1").ToString
        Next
        Financialyear = GENERAL_OPTIONS_1("FINANCIALYEAR")
        Usertype.Tag = Financialyear
        LFinancialyear.Text = Financialyear
        Return True
    End Function

    Private Sub MAINFORM_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Do Until Username.Tag IsNot Nothing
            Dim Name As String = InputBox("User Name", "Sign in")
            If Name = "" Then Close() : Exit Sub
            Using PWD As New PASSWORDFORM
                If PWD.ShowDialog() <> Windows.Forms.DialogResult.OK Then Close() : Exit Sub
                If Not SignIn(Name, PWD.TextBox1.Text) Then MsgBox("Wrong Password!")
            End Using
        Loop
    End Sub
End Class
