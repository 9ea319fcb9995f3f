''' <summary>
''' Dialog for entering or editing a class fee, with fields for name, description, start and last
''' dates, penalty rate, remarks and amount. The caller sets MODE and the group and class labels,
''' then reads the fields after the dialog returns OK. Enter acts like Tab, and F5 opens a date
''' picker or a lookup of values already stored in Master_Classfees for the same group. On OK,
''' groups outside the fixed list need a valid class, and in NEW mode a name already stored for that
''' class is refused.
''' </summary>
Public Class frmADDFEES
    Public Const WM_LBLKeyDown = &HA1 '161
    Public Const HTCaption = 2
    Public MODE As String = ""
    Private Sub TITLELabel_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TITLELabel.Capture = False
            Dim wpmsg As System.Windows.Forms.Message

            wpmsg = System.Windows.Forms.Message.Create(Me.Handle, WM_LBLKeyDown, New IntPtr(HTCaption), IntPtr.Zero)
            MyBase.DefWndProc(wpmsg)

        End If
    End Sub
    Private Sub TextBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Nametxt.KeyDown, Descriptiontxt.KeyDown, Startdatetxt.KeyDown, LastDatetxt.KeyDown, PenaltyRatetxt.KeyDown, Remarkstxt.KeyDown, Amounttxt.KeyDown
        If e.KeyCode = Keys.Enter Then SendKeys.Send("{TAB}")
        If e.KeyCode = Keys.F5 Then
            Dim SNAME As String = sender.Name
            If SNAME = Startdatetxt.Name Or SNAME = LastDatetxt.Name Then
                Using DAT As New frmDate
                    If DAT.ShowDialog = Windows.Forms.DialogResult.OK Then
                        ' Tag keeps a month-first string while Text shows day-first: day 5 of
                        ' month 3 gives Tag "03/05/…" and Text "05/03/…".
                        sender.Tag = Format(DAT.MCalender.SelectionStart.Date, "MM/dd/yyyy")
                        sender.Text = Format(DAT.MCalender.SelectionStart.Date, "dd/MM/yyyy")
                    End If
                End Using
            End If
            If SNAME = Nametxt.Name Then
                ' When shown modeless, the form stays hidden while the lookup is open and is shown
                ' again whether or not a name was picked.
                If Not Me.Modal Then Me.Hide()
                Using obj As New frmSEARCH
                    ' The lookup lists only distinct names already used in this group, each with a
                    ' fixed ID of 0, starting with whatever replaces the #values# marker.
                    obj.Query = "With T as (SELECT Distinct(Name) as Name  FROM [Master_Classfees]  Where Name Like '#values#%' And Groupname='" & LGroupname.Text & "') Select 0 as ID,Name from T  Order By Name"
                    If obj.ShowDialog = Windows.Forms.DialogResult.OK Then
                        Nametxt.Text = obj.LName.Text
                    End If
                End Using
                If Not Me.Modal Then Me.Show()
            End If
            If SNAME = Descriptiontxt.Name Then
                If Not Me.Modal Then Me.Hide()
                Using obj As New frmSEARCH
                    ' Same lookup as for names, but over distinct descriptions in this group.
                    obj.Query = "With T as (SELECT Distinct(Description)   FROM [Master_Classfees]  Where Description Like '#values#%' And Groupname='" & LGroupname.Text & "') Select 0 as ID,Description from T  Order By Description"
                    If obj.ShowDialog = Windows.Forms.DialogResult.OK Then
                        Descriptiontxt.Text = obj.LName.Text
                    End If
                End Using
                If Not Me.Modal Then Me.Show()
            End If

        End If
    End Sub
    Private Sub TextBox1_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Nametxt.Enter, Descriptiontxt.Enter, Startdatetxt.Enter, LastDatetxt.Enter, PenaltyRatetxt.Enter, Remarkstxt.Enter, Amounttxt.Enter
        ' The field that has focus is tinted, and Leave sets it back to white.
        sender.BACKCOLOR = Color.Bisque
    End Sub
    Private Sub TextBox1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Nametxt.Leave, Descriptiontxt.Leave, Startdatetxt.Leave, LastDatetxt.Leave, PenaltyRatetxt.Leave, Remarkstxt.Leave, Amounttxt.Leave
        sender.BACKCOLOR = Color.White
    End Sub
    Private Sub BTNOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNOk.Click
        Dim SCOND As String = ""

        ' The listed groups carry no class condition; any other group must have a numeric class in
        ' LClass.Tag, since Val returns 0 for empty or non-numeric text.
        If Not (LGroupname.Text = "BUSFEES" Or LGroupname.Text = "HOSTELFEES" Or LGroupname.Text = "INDIVIDUAL" Or LGroupname.Text = "COMMONFEES" Or LGroupname.Text = "APPLICATIONFEES") Then
            SCOND = " AND  Class='" & LClass.Tag & "'"
            If Val(LClass.Tag) = 0 Then MsgBox("Invalid Class") : Exit Sub
        End If
        If MODE = "NEW" Then
            ' Single quotes in the name are doubled for the SQL literal, and any nonzero count
            ' converts to True and blocks the save.
            If General_Class.SingleInteger("Select Count(*) From Master_Classfees Where Name='" & Replace(Nametxt.Text, "'", "''") & "' " & SCOND, False) Then MsgBox("Name Already Exist") : Exit Sub
        End If
        ' Setting DialogResult closes the modal dialog, so the caller gets OK only after these
        ' checks pass.
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
    Private Sub BTNCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub
End Class
