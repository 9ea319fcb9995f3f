Public Class frmADDROUTE
    Public Const WM_LBLKeyDown As Integer = &HA1
    Public Const HTCaption As Integer = &H2
    Public MODE As String = "" ''NEw/Edit
    Private Sub TITLELabel_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TITLELabel.Capture = False
            ' Releasing the label's mouse capture and passing a non-client button-down at the
            ' caption hit-test to the default window procedure makes the window treat the press as
            ' a title-bar drag.
            Dim m As Message = Message.Create(Me.Handle, WM_LBLKeyDown, New IntPtr(HTCaption), IntPtr.Zero)
            Me.DefWndProc(m)
        End If
    End Sub

    ''' <summary>
    ''' Enter moves focus on like Tab, and F5 opens a picker chosen by the sender's Name.
    ''' </summary>
    Private Sub TextBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DistanceTxt.KeyDown, DurationTxt.KeyDown, Remarkstxt.KeyDown, AreaTxt.KeyDown, Nametxt.KeyDown, Amounttxt.KeyDown, BusNotxt.KeyDown
        If e.KeyCode = Keys.Enter Then SendKeys.Send("{TAB}")

        If e.KeyCode = Keys.F5 Then
            Select Case sender.Name
                Case DurationTxt.Name
                    Using DTP As New frmDate
                        If DTP.ShowDialog = Windows.Forms.DialogResult.OK Then
                            ' Tag keeps the month-first form and Text shows day-first, so the 5th
                            ' of March gives Tag 03/05/yyyy and Text 05/03/yyyy.
                            sender.Tag = Format(DTP.MCalender.SelectionStart.Date, "MM/dd/yyyy")
                            sender.Text = Format(DTP.MCalender.SelectionStart.Date, "dd/MM/yyyy")
                        End If
                    End Using
                Case BusNotxt.Name
                    ' When shown modeless, the form stays hidden while the search is open and is
                    ' shown again whether or not a bus was picked.
                    If Not Me.Modal Then Me.Hide()
                    Using FRMFind As New frmSEARCH
                        FRMFind.Query = "SELECT ID,Name,Busfor,TotalSeat,BusNo  FROM [Master_Bus] " & _
                                            " Where Name Like '#values#%'  Order By Name"
                        If FRMFind.ShowDialog = Windows.Forms.DialogResult.OK Then
                            BusNotxt.Text = FRMFind.LName.Text
                            ' Text and Tag are both copied from the search form's LName, so the
                            ' box keeps its shown name and its Tag together.
                            BusNotxt.Tag = FRMFind.LName.Tag
                        End If
                    End Using
                    If Not Me.Modal Then Me.Show()
            End Select
        End If
    End Sub

    Private Sub TextBox1_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles DistanceTxt.Enter, DurationTxt.Enter, Remarkstxt.Enter, AreaTxt.Enter, Nametxt.Enter, Amounttxt.Enter, BusNotxt.Enter
        ' Sender is late-bound, so every wired text box is tinted while it has focus and reset to
        ' white on Leave.
        sender.BACKCOLOR = Color.Bisque
    End Sub

    Private Sub TextBox1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles DistanceTxt.Leave, DurationTxt.Leave, Remarkstxt.Leave, AreaTxt.Leave, Nametxt.Leave, Amounttxt.Leave, BusNotxt.Leave
        sender.BACKCOLOR = Color.White
    End Sub

    Private Sub BTNOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNOk.Click
        ' Only the exact string "EDIT" runs the name check, and any other MODE goes straight to
        ' OK.
        If MODE = "EDIT" Then
            ' Doubling single quotes keeps a name with an apostrophe a valid SQL literal; a
            ' nonzero count returns before DialogResult is set, so the form stays open.
            If General_Class.SingleInteger("Select Count(*) From Master_BusRoute Where Name='" & Replace(Nametxt.Text, "'", "''") & "' ", False) <> 0 Then
                MsgBox("Name Already Exist")
                Exit Sub
            End If
        End If
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub BTNCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub
End Class
