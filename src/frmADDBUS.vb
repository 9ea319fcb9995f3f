''' <summary>
''' Dialog for entering a bus's name, number, route, driver, conductor, seat count and a date; the
''' caller sets MODE before showing it and reads the fields after it returns OK. Shared handlers
''' give every text box Enter-to-Tab navigation and focus highlighting, and F5 on the date box opens
''' a calendar picker.
''' </summary>
Public Class frmADDBUS
    Public Const WM_LBLKeyDown As Integer = &HA1 'For Drag And Drop Form.
    Public Const HTCaption As Integer = 2
    Public MODE As String = "" 'To keep track of did the user select Add Or Edit from master form.


    ''' <summary>
    ''' Releasing mouse capture and passing a non-client button-down with a caption hit-test to the
    ''' default window procedure lets Windows drag the whole form as if its title bar were pressed.
    ''' </summary>
    Private Sub TITLELabel_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs)
        If e.Button = MouseButtons.Left Then
            TITLELabel.Capture = False
            Dim m As Message
            m = Message.Create(Me.Handle, WM_LBLKeyDown, New IntPtr(HTCaption), IntPtr.Zero)
            DefWndProc(m)
        End If
    End Sub
    Private Sub TextBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Nametxt.KeyDown, FCDateTxt.KeyDown, TotalSeatTxt.KeyDown, Conductortxt.KeyDown, BusNoTxt.KeyDown, Busfortxt.KeyDown, Drivertxt.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Enter advances focus to the next control in tab order.
            SendKeys.Send("{TAB}")

        End If
        If e.KeyCode = Keys.F5 Then

            Select Case sender.Name
                Case FCDateTxt.Name
                    Using CalenderNew As New frmDate
                        If CalenderNew.ShowDialog = Windows.Forms.DialogResult.OK Then
                            ' Tag keeps month-first and Text shows day-first, so the seventh of
                            ' February is stored as "02/07/…" but displayed as "07/02/…".
                            sender.Tag = Format(CalenderNew.MCalender.SelectionStart.Date, "MM/dd/yyyy")
                            sender.Text = Format(CalenderNew.MCalender.SelectionStart.Date, "dd/MM/yyyy")

                        End If
                    End Using

            End Select


        End If
    End Sub
    Private Sub TextBox1_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Nametxt.Enter, FCDateTxt.Enter, TotalSeatTxt.Enter, Conductortxt.Enter, BusNoTxt.Enter, Busfortxt.Enter, Drivertxt.Enter
        ' These handlers use late binding on sender, so each control listed must expose BackColor.
        sender.BACKCOLOR = Color.Bisque
    End Sub
    Private Sub TextBox1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Nametxt.Leave, FCDateTxt.Leave, TotalSeatTxt.Leave, Conductortxt.Leave, BusNoTxt.Leave, Busfortxt.Leave, Drivertxt.Leave
        sender.BACKCOLOR = Color.White
    End Sub
    Private Sub BTNOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNOk.Click
        ' The duplicate-name check runs only when MODE is exactly "EDIT"; single quotes are
        ' doubled to keep the name inside the SQL literal.
        If MODE = "EDIT" Then
            If General_Class.SingleInteger("Select Count(*) From Master_Bus Where Name='" & Nametxt.Text.Replace("'", "''") & "' ", False) <> 0 Then

                MsgBox("Name Already Exist") : Exit Sub
            End If
        End If
        ' Setting DialogResult closes the modal form and returns OK to the caller.
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub BTNCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub
End Class
