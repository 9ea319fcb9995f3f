Imports System.Data.SqlClient

''' <summary>The program's database helpers, over the SQL Server that My.Settings.SERVER and DATATBASE name.</summary>
Public Module General_Class
    Private Con As SqlConnection

    ''' <summary>The open connection that the forms hand to their SqlDataAdapters.</summary>
    Public ReadOnly Property Con_Open() As SqlConnection
        Get
            ConOpen()
            Return Con
        End Get
    End Property

    Public Sub ConOpen()
        If Con Is Nothing Then Con = New SqlConnection("Data Source=" & My.Settings.SERVER & ";Initial Catalog=" & My.Settings.DATATBASE & ";User ID=sa")
        If Con.State <> ConnectionState.Open Then Con.Open()
    End Sub

    Public Sub ConClosed()
        If Con IsNot Nothing Then Con.Close()
    End Sub

    Public Function Get_Datatable(ByVal Sql As String) As DataTable
        Dim DT As New DataTable
        Using DA As New SqlDataAdapter(Sql, Con_Open)
            DA.Fill(DT)
        End Using
        Return DT
    End Function

    ''' <summary>Runs one statement; False when the server refused it.</summary>
    Public Function Cmd_Execute(ByVal Sql As String) As Boolean
        Try
            Using CMD As New SqlCommand(Sql, Con_Open)
                CMD.ExecuteNonQuery()
            End Using
            Return True
        Catch ex As SqlException
            Return False
        End Try
    End Function

    ''' <summary>The first cell of the query, Nothing when there is no row or it is NULL.</summary>
    Private Function SingleValue(ByVal Sql As String) As Object
        Using CMD As New SqlCommand(Sql, Con_Open)
            Dim V As Object = CMD.ExecuteScalar()
            If IsDBNull(V) Then Return Nothing
            Return V
        End Using
    End Function

    ''' <summary>The first cell as a number, 0 when empty; ShowError tells the user why a query failed.</summary>
    Public Function SingleInteger(ByVal Sql As String, ByVal ShowError As Boolean) As Integer
        Try
            Return Val(SingleValue(Sql))
        Catch ex As SqlException
            If ShowError Then MsgBox(ex.Message)
            Return 0
        End Try
    End Function

    Public Function SingleString(ByVal Sql As String) As String
        Return CStr(SingleValue(Sql) & "")
    End Function

    Public Function SingleDecimal(ByVal Sql As String) As Decimal
        Return CDec(Val(SingleValue(Sql)))
    End Function

    ''' <summary>A command over the open connection with Values as the parameters @P0, @P1, ...</summary>
    Private Function ParamCommand(ByVal Sql As String, ByVal Values() As Object) As SqlCommand
        Dim CMD As New SqlCommand(Sql, Con_Open)
        For I As Integer = 0 To Values.Length - 1
            CMD.Parameters.AddWithValue("@P" & I, Values(I))
        Next
        Return CMD
    End Function

    Friend Function ParamTable(ByVal Sql As String, ByVal ParamArray Values() As Object) As DataTable
        Dim DT As New DataTable
        Using DA As New SqlDataAdapter(ParamCommand(Sql, Values))
            DA.Fill(DT)
        End Using
        Return DT
    End Function

    ''' <summary>Runs Sql; the first cell of its result, if it has one.</summary>
    Friend Function ParamExecute(ByVal Sql As String, ByVal ParamArray Values() As Object) As Object
        Using CMD As SqlCommand = ParamCommand(Sql, Values)
            Return CMD.ExecuteScalar()
        End Using
    End Function

    ''' <summary>The columns of a table or view, comma-separated, for the callers' "Select " &amp; columns.</summary>
    Public Function Get_Columns(ByVal Table As String) As String
        Dim Names As New List(Of String)
        For Each R As DataRow In ParamTable("Select COLUMN_NAME From INFORMATION_SCHEMA.COLUMNS Where Upper(TABLE_NAME)=Upper(@P0) Order By ORDINAL_POSITION", Table).Rows
            Names.Add(R.Item(0))
        Next
        Return String.Join(",", Names)
    End Function

    ''' <summary>
    ''' Lets the user pick a student and returns the admission number, "" when cancelled. The option
    ''' Stop_TC_Show hides the students of the class TC; WithTC keeps them, for the certificates of
    ''' students who leave.
    ''' </summary>
    Public Function Studentsearch(ByVal WithTC As Boolean) As String
        Dim NoTC As String = ""
        If Not WithTC And Math.Abs(Val(MAINFORM.GENERAL_OPTIONS_1("Stop_TC_Show") & "")) = 1 Then
            NoTC = " And Class<>'" & SingleInteger("select ID from Master_Class Where Upper(Name)='TC'", False) & "'"
        End If
        Using Smartsearch As New frmSEARCH
            Smartsearch.Query = "SELECT Top(50) ID,AdmissionNo as AdmNo,Name,RollNo,Gender,(Select Name from Master_Section Where S.Section=ID) as Class FROM MASTER_STUDENT s " & _
                                " Where (RollNo Like '#values#%' or AdmissionNo Like '#values#%' or Name Like '#values#%') " & NoTC & " Order By AdmissionNo,RollNo"
            Smartsearch.AccessibleName = "Student"
            If Smartsearch.ShowDialog = Windows.Forms.DialogResult.OK Then Return Smartsearch.Quota
        End Using
        Return ""
    End Function

    ''' <summary>
    ''' The next unused bill number in Table.VNo: Prefix, a running number (zero-padded to Digits)
    ''' and Suffix. Unless the option SERIALNO_RECEIPT_BILL is 1 the number restarts on every bill
    ''' date and carries it, as "dd/MM/yy-n".
    ''' </summary>
    Public Function InvoiceID(ByVal BillType As String, ByVal Table As String, ByVal Prefix As String, ByVal Suffix As String, ByVal Digits As Integer, ByVal BillDate As String) As String
        If MAINFORM.SERIALNO_RECEIPT_BILL <> 1 Then Prefix = Prefix & BillDate & "-"
        Dim N As Integer = ParamExecute("Select Count(*) From " & Table & " Where VNo Like @P0", Prefix & "%" & Suffix) + 1
        Do While ParamExecute("Select Count(*) From " & Table & " Where VNo=@P0", Prefix & Format(N, New String("0"c, Digits)) & Suffix) > 0
            N = N + 1
        Loop
        Return Prefix & Format(N, New String("0"c, Digits)) & Suffix
    End Function

    ''' <summary>
    ''' Gives the students (StudID, or all when 0) their missing fee rows of the current
    ''' Financialyear: the fees of their class, the fees of no class, and the bus and hostel fees
    ''' of their route and room (a bus or hostel fee with no RouteID is for every route or room).
    ''' </summary>
    Public Sub CMD_CLASSFEES_INSERT(ByVal StudID As Integer)
        Dim OneStudent As String = ""
        If StudID <> 0 Then OneStudent = " And s.ID=@P1"
        ParamExecute("Insert Into Master_StudentClassfees(Student,Class,Classfees,RouteID,GroupName,Description,Feestype,FeesTerm,AcademicYear,Startdate,Amount)" & _
            " Select s.ID,s.Class,c.ID,Case c.Groupname When 'BUSFEES' Then s.BusRoute When 'HOSTELFEES' Then s.HostelRoomNo End,c.Groupname,c.Description,c.Feestype,c.Feesterm,c.Financialyear,c.Startdate,c.Amount" & _
            " From Master_Student s Cross Join Master_Classfees c Where c.Financialyear=@P0" & OneStudent & _
            " And ((c.Groupname='BUSFEES' And IsNull(s.Bus,0)=1 And IsNull(c.RouteID,s.BusRoute)=s.BusRoute)" & _
            " Or (c.Groupname='HOSTELFEES' And IsNull(s.Hostel,0)=1 And IsNull(c.RouteID,s.HostelRoomNo)=s.HostelRoomNo)" & _
            " Or (c.Groupname Not In ('BUSFEES','HOSTELFEES') And (c.Class=s.Class Or IsNull(c.Class,0)=0)))" & _
            " And Not Exists (Select ID From Master_StudentClassfees f Where f.Student=s.ID And f.Classfees=c.ID)", MAINFORM.Financialyear, StudID)
    End Sub

    ''' <summary>Carries the edited class fees of the year (all but bus and hostel) to the students' rows; Condition narrows the rows.</summary>
    Public Sub CMD_CLASSFEES_UPDATE(ByVal Condition As String)
        FeesUpdate("Not In", Condition)
    End Sub

    ''' <summary>Carries the edited bus and hostel fees of the year to the rows of the students on that route or in that room.</summary>
    Public Sub CMD_BUSFEES_UPDATE(ByVal Condition As String)
        FeesUpdate("In", Condition)
    End Sub

    Private Sub FeesUpdate(ByVal Groups As String, ByVal Condition As String)
        Dim Fee As String = " From Master_Classfees Where ID=Master_StudentClassfees.Classfees)"
        ParamExecute("Update Master_StudentClassfees Set Amount=(Select Amount" & Fee & ",Description=(Select Description" & Fee & ",FeesTerm=(Select Feesterm" & Fee & _
            ",Feestype=(Select Feestype" & Fee & ",Startdate=(Select Startdate" & Fee & _
            " Where Classfees In (Select ID From Master_Classfees Where Financialyear=@P0 And Groupname " & Groups & " ('BUSFEES','HOSTELFEES'))" & Condition, MAINFORM.Financialyear)
    End Sub

    ''' <summary>
    ''' Prints the fees receipt (BillType CASHRECEIPT) or the voucher VNo on PRINTER1, or on the
    ''' default printer when that setting is empty. Flag is False at every caller.
    ''' </summary>
    Public Sub Set_PrintInfo(ByVal BillType As String, ByVal VNo As String, ByVal Flag As Boolean)
        Dim Title As String = "FEES RECEIPT", Table As String = "Feesreceipt_Body"
        If BillType <> "CASHRECEIPT" Then Title = "VOUCHER" : Table = "Voucher_Body"
        Dim Lines As DataTable = ParamTable("Select B.Date,B.Student,(Select Name From Master_Classfees Where ID=B.Classfees) as Particular," & _
            "(Select Description From Master_StudentClassfees Where ID=B.Studentfees) as Description,B.Amount From " & Table & " B Where B.VNo=@P0", VNo)
        If Lines.Rows.Count = 0 Then Exit Sub
        Dim Company As DataRow = ParamTable("Select Name,Address1,Address2,City From Master_Company Where ID=1").Rows(0)
        Dim Student As DataRow = ParamTable("Select Name,AdmissionNo,(Select Name From Master_Class Where ID=S.Class) as Class," & _
            "(Select Name From Master_Section Where ID=S.Section) as Section From Master_Student S Where ID=@P0", Lines.Rows(0).Item("Student")).Rows(0)
        PrintBill(Title, VNo, Company, Student, Lines)
    End Sub

    Private Sub PrintBill(ByVal Title As String, ByVal VNo As String, ByVal Company As DataRow, ByVal Student As DataRow, ByVal Lines As DataTable)
        Dim Doc As New Printing.PrintDocument
        Dim Printer As String = My.Settings.PRINTER1.Replace("""", "")
        If Printer <> "" Then Doc.PrinterSettings.PrinterName = Printer
        Doc.DocumentName = Title & " " & VNo
        Doc.PrintController = New Printing.StandardPrintController
        AddHandler Doc.PrintPage, Sub(sender As Object, e As Printing.PrintPageEventArgs)
                                      ' Positions are in points, from 40 to 555 across an A4 page.
                                      Dim G As Graphics = e.Graphics, Y As Single = 124, Total As Decimal = 0
                                      G.PageUnit = GraphicsUnit.Point
                                      Dim F As New Font(FontFamily.GenericMonospace, 10), B As New Font(FontFamily.GenericMonospace, 13, FontStyle.Bold)
                                      Dim Center As New StringFormat With {.Alignment = StringAlignment.Center}, RightAlign As New StringFormat With {.Alignment = StringAlignment.Far}, Cut As New StringFormat(StringFormatFlags.NoWrap)
                                      G.DrawString(Company.Item("Name") & "", B, Brushes.Black, New RectangleF(40, 40, 515, 20), Center)
                                      G.DrawString(Company.Item("Address1") & " " & Company.Item("Address2"), F, Brushes.Black, New RectangleF(40, 60, 515, 14), Center)
                                      G.DrawString(Company.Item("City") & "", F, Brushes.Black, New RectangleF(40, 74, 515, 14), Center)
                                      G.DrawLine(Pens.Black, 40, 92, 555, 92)
                                      G.DrawString(Title, B, Brushes.Black, New RectangleF(40, 98, 515, 20), Center)
                                      G.DrawString("No     : " & VNo, F, Brushes.Black, 40, Y)
                                      G.DrawString("Date : " & Format(Lines.Rows(0).Item("Date"), "dd/MM/yyyy"), F, Brushes.Black, 555, Y, RightAlign)
                                      G.DrawString("Name   : " & Student.Item("Name") & "   Adm.No : " & Student.Item("AdmissionNo"), F, Brushes.Black, 40, Y + 14)
                                      G.DrawString("Class  : " & Student.Item("Class") & " - " & Student.Item("Section"), F, Brushes.Black, 40, Y + 28)
                                      Y = Y + 48
                                      G.DrawLine(Pens.Black, 40, Y, 555, Y)
                                      G.DrawString("S.No  Particulars", F, Brushes.Black, 40, Y + 3)
                                      G.DrawString("Description", F, Brushes.Black, 280, Y + 3)
                                      G.DrawString("Amount", F, Brushes.Black, 555, Y + 3, RightAlign)
                                      G.DrawLine(Pens.Black, 40, Y + 18, 555, Y + 18)
                                      Y = Y + 22
                                      For I As Integer = 0 To Lines.Rows.Count - 1
                                          G.DrawString(I + 1 & "", F, Brushes.Black, 40, Y)
                                          G.DrawString(Lines.Rows(I).Item("Particular") & "", F, Brushes.Black, New RectangleF(76, Y, 196, 14), Cut)
                                          G.DrawString(Lines.Rows(I).Item("Description") & "", F, Brushes.Black, New RectangleF(280, Y, 200, 14), Cut)
                                          G.DrawString(Format(Lines.Rows(I).Item("Amount"), "0.00"), F, Brushes.Black, 555, Y, RightAlign)
                                          Total = Total + Lines.Rows(I).Item("Amount")
                                          Y = Y + 14
                                      Next
                                      G.DrawLine(Pens.Black, 40, Y + 2, 555, Y + 2)
                                      G.DrawString("Total", B, Brushes.Black, 400, Y + 6)
                                      G.DrawString(Format(Total, "0.00"), B, Brushes.Black, 555, Y + 6, RightAlign)
                                      G.DrawString(AmountInWords(Total), F, Brushes.Black, New RectangleF(40, Y + 28, 515, 28))
                                      G.DrawString("Signature", F, Brushes.Black, 555, Y + 80, RightAlign)
                                  End Sub
        Doc.Print()
    End Sub

    ''' <summary>"Rupees One Thousand Two Hundred and Fifty Paise Only" for 1200.50, counted in lakhs and crores.</summary>
    Private Function AmountInWords(ByVal Amount As Decimal) As String
        Dim Rupees As Long = Math.Floor(Amount), Paise As Long = Math.Round((Amount - Rupees) * 100)
        Dim Text As String = "Rupees" & Words(Rupees)
        If Rupees = 0 Then Text = "Rupees Zero"
        If Paise > 0 Then Text = Text & " and" & Words(Paise) & " Paise"
        Return Text & " Only"
    End Function

    Private Function Words(ByVal N As Long) As String
        Dim Ones() As String = Split(" One Two Three Four Five Six Seven Eight Nine Ten Eleven Twelve Thirteen Fourteen Fifteen Sixteen Seventeen Eighteen Nineteen", " ")
        Dim Tens() As String = Split("  Twenty Thirty Forty Fifty Sixty Seventy Eighty Ninety", " ")
        If N >= 10000000 Then Return Words(N \ 10000000) & " Crore" & Words(N Mod 10000000)
        If N >= 100000 Then Return Words(N \ 100000) & " Lakh" & Words(N Mod 100000)
        If N >= 1000 Then Return Words(N \ 1000) & " Thousand" & Words(N Mod 1000)
        If N >= 100 Then Return Words(N \ 100) & " Hundred" & Words(N Mod 100)
        If N >= 20 Then Return " " & Tens(N \ 10) & Words(N Mod 10)
        If N > 0 Then Return " " & Ones(N)
        Return ""
    End Function

    ''' <summary>
    ''' Tells the student's contact number that receipt VNo was stored ("insert") or changed
    ''' ("update"), through the SMS gateway at My.Settings.SMS_GATEWAY as GET ?to=...&amp;text=....
    ''' Nothing is sent when no gateway is set or the student has no number.
    ''' </summary>
    Public Sub Send_sms(ByVal BillType As String, ByVal Action As String, ByVal VNo As String)
        If My.Settings.SMS_GATEWAY = "" Then Exit Sub
        Dim DT As DataTable = ParamTable("Select H.Amount,H.Date,S.Name,S.Phone From Feesreceipt_Header H Left Join Master_Student S On S.ID=H.Student Where H.VNo=@P0", VNo)
        If DT.Rows.Count = 0 Then Exit Sub
        Dim Phone As String = Trim(DT.Rows(0).Item("Phone") & "")
        If Phone = "" Then Exit Sub
        Dim Text As String = " received for "
        If Action = "update" Then Text = " changed, for "
        Text = "Receipt " & VNo & ": Rs." & Format(DT.Rows(0).Item("Amount"), "0.00") & Text & DT.Rows(0).Item("Name") & " on " & Format(DT.Rows(0).Item("Date"), "dd/MM/yyyy")
        Using Client As New Net.WebClient
            Client.DownloadString(My.Settings.SMS_GATEWAY & "?to=" & Uri.EscapeDataString(Phone) & "&text=" & Uri.EscapeDataString(Text))
        End Using
    End Sub
End Module
