''' <summary>
''' Signs in to MAINFORM the way a user does: answers for the user-type input box, the password form
''' and any message box are queued before Show, which raises those prompts. A right password fills
''' the user type and financial year and lets menu items open their forms. A wrong one is refused
''' with a message, and the prompt comes back until the password form is cancelled. SignIn can also
''' be called directly, and it loads General_Settings into the form's options and financial year.
''' </summary>
Public Class MainformTests
    <Fact>
    Public Sub StartsWithSignInAndOpensAFormFromItsMenu()
        Gui.Run(Sub()
                    ' A form of its own: the default instance may be signed in already by Gui.Main().
                    Dim F As New MAINFORM
                    ' Answers are queued in the order the prompts come: the input box for the user
                    ' type, then the password form.
                    Gui.AnswerInputBox("ADMIN")
                    Gui.Answer(Of PASSWORDFORM)(Sub(P)
                                                    P.TextBox1.Text = Gui.AdminPassword
                                                    P.DialogResult = DialogResult.OK
                                                End Sub)
                    F.Show()
                    Assert.Equal("ADMIN", F.Usertype.Text)
                    Assert.NotEqual("", F.Financialyear)
                    Dim Opened As Form = Nothing
                    Gui.Answer(Of frmClassmaster)(Sub(C)
                                                      Opened = C
                                                      C.DialogResult = DialogResult.Cancel
                                                  End Sub)
                    ' The class form's answer cancels it at once; Opened being set proves the menu
                    ' item really showed it.
                    F.MNUMasters.DropDownItems.Cast(Of ToolStripItem).First(Function(I) I.Text = "Class").PerformClick()
                    Assert.NotNull(Opened)
                    F.Close()
                End Sub)
    End Sub

    <Fact>
    Public Sub WrongPasswordIsRefusedAndAskedAgainUntilCancel()
        Gui.Run(Sub()
                    Dim Asked As Integer = 0
                    Gui.AnswerInputBox("ADMIN")
                    Gui.Answer(Of PASSWORDFORM)(Sub(P)
                                                    Asked += 1
                                                    ' Appending "x" makes the password wrong whatever
                                                    ' the admin password is.
                                                    P.TextBox1.Text = Gui.AdminPassword & "x"
                                                    P.DialogResult = DialogResult.OK
                                                End Sub)
                    ' The refusal is answered here; a second input box and password form follow
                    ' because the sign-in asks again.
                    Gui.AnswerMsgBox()
                    Gui.AnswerInputBox("ADMIN")
                    Gui.Answer(Of PASSWORDFORM)(Sub(P)
                                                    Asked += 1
                                                    P.DialogResult = DialogResult.Cancel
                                                End Sub)
                    Dim F As New MAINFORM
                    F.Show()
                    ' There is one refusal only, since the cancelled second try shows no message.
                    Assert.Equal({"Wrong Password!"}, Gui.Messages.ToArray)
                    Assert.Equal(2, Asked)
                    Assert.Null(F.Username.Tag)
                    Assert.False(F.Visible)
                End Sub)
    End Sub

    <Fact>
    Public Sub SignInLoadsTheOptionsAndYearFromGeneralSettings()
        Gui.Run(Sub()
                    Dim Key = Gui.Unique("OPT")
                    ' A unique description keeps the row from clashing with real settings; the row
                    ' is deleted in Finally even when SignIn fails.
                    Assert.True(Cmd_Execute("Insert Into General_Settings(Description,Value1) Values('" & Key & "','7')"))
                    Dim F As New MAINFORM
                    Try
                        Assert.True(F.SignIn("ADMIN", Gui.AdminPassword))
                    Finally
                        Cmd_Execute("Delete From General_Settings Where Description='" & Key & "'")
                    End Try
                    ' The options are read after the row is deleted, so SignIn must have copied
                    ' them into the form; a lowercased key and an uppercased key both find their
                    ' values.
                    Assert.Equal("7", F.GENERAL_OPTIONS_1(Key.ToLower))
                    Assert.Equal(SingleString("Select Value1 From General_Settings Where Description='Stop_TC_Show'"), F.GENERAL_OPTIONS_1("STOP_TC_SHOW"))
                    Assert.Equal(SingleString("Select Value1 From General_Settings Where Description='FINANCIALYEAR'"), F.Financialyear)
                    Assert.Equal(F.Financialyear, F.LFinancialyear.Text)
                    F.Dispose()
                End Sub)
    End Sub
End Class
