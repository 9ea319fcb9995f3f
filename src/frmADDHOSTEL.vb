' Dialog form for entering a record: its text boxes move focus on Enter, highlight while focused,
' and on F5 open a date picker or a lookup list that fills the box's Text and Tag. OK and Cancel
' only set DialogResult, so the caller reads the fields after ShowDialog returns. In EDIT mode, OK
' is refused when Master_Bus already holds the typed name.
Imports System.Data.SqlClient
Imports System.IO
Imports System.Data.OleDb
Imports System.Drawing.Printing

Public Class frmADDHOSTEL
    Public Const WM_LBLKeyDown As Integer = 161
    Public Const HTCaption As Integer = 2

    ''' <summary>
    ''' Only the value "EDIT" changes behaviour, turning on the duplicate-name check in BTNOk_Click.
    ''' </summary>
    Public MODE As String = ""

    Private Sub TITLELabel_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If e.Button = System.Windows.Forms.MouseButtons.Left Then
            TITLELabel.Capture = False
            ' Passing HTCaption to the default window procedure, after the label's mouse capture
            ' is released, makes Windows treat the press as one on the title bar, so dragging the
            ' label moves the form.
            Dim msg As Message = Message.Create(Me.Handle, WM_LBLKeyDown, New IntPtr(HTCaption), IntPtr.Zero)
            Me.DefWndProc(msg)
        End If
    End Sub

    Private Sub TextBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles RoomSizeTxt.KeyDown, MaxPersonsTxt.KeyDown, Remarkstxt.KeyDown, Wardentxt.KeyDown, AssertTxt.KeyDown, Amounttxt.KeyDown, Nametxt.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Enter acts like Tab, moving focus to the next control in tab order.
            SendKeys.Send("{TAB}")
        End If
        If e.KeyCode = Keys.F5 Then
            Dim TestStr As String = sender.Name
            If TestStr = AssertTxt.Name Then

                Using dtfrm As New frmDate
                    If dtfrm.ShowDialog = Windows.Forms.DialogResult.OK Then
                        ' Tag keeps the month-first form and Text the day-first form; for the
                        ' fifth of March, Tag gets 03/05/yyyy and Text 05/03/yyyy.
                        sender.Tag = Format(dtfrm.MCalender.SelectionStart.Date, "MM/dd/yyyy")
                        sender.Text = Format(dtfrm.MCalender.SelectionStart.Date, "dd/MM/yyyy")
                    End If
                End Using

            End If
            If TestStr = Wardentxt.Name Then
                ' When shown modeless, the form stays hidden while the lookup is open and is shown
                ' again whether or not a row was picked.
                If Not Me.Modal Then Me.Hide()
                Using srch As New frmSEARCH
                    ' The #values# marker sits before % so the name filter is a prefix match; the
                    ' picked row comes back through srch.LName's Text and Tag.
                    srch.Query = "SELECT ID,Name,Busfor,TotalSeat,BusNo  FROM [Master_Bus] " & _
                   " Where Name Like '" & "#values#" & "%' " & _
                   " Order By Name"

                    If srch.ShowDialog = Windows.Forms.DialogResult.OK Then
                        Wardentxt.Text = srch.LName.Text
                        Wardentxt.Tag = srch.LName.Tag
                    End If
                End Using
                If Not Me.Modal Then Me.Show()
            End If


        End If

    End Sub

    Private Sub TextBox1_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles RoomSizeTxt.Enter, MaxPersonsTxt.Enter, Remarkstxt.Enter, Wardentxt.Enter, AssertTxt.Enter, Amounttxt.Enter, Nametxt.Enter
        sender.BACKCOLOR = Color.Bisque
    End Sub

    Private Sub TextBox1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles RoomSizeTxt.Leave, MaxPersonsTxt.Leave, Remarkstxt.Leave, Wardentxt.Leave, AssertTxt.Leave, Amounttxt.Leave, Nametxt.Leave
        sender.BACKCOLOR = Color.White
    End Sub

    Private Sub BTNOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNOk.Click
        If MODE = "EDIT" Then
            ' Quotes in the name are doubled so the literal stays intact; any nonzero count keeps
            ' the dialog open.
            If General_Class.SingleInteger("Select Count(*) From Master_Bus Where Name='" & Nametxt.Text.Replace("'", "''") & "' ", False) <> 0 Then
                MsgBox("Name Already Exist")
                Exit Sub
            End If
        End If

        ' Setting DialogResult closes a modal form and hands OK back to the caller.
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub BTNCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub
End Class
