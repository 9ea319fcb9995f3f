Public Class MainformTests
    <Fact>
    Public Sub StartsWithSignInAndOpensAFormFromItsMenu()
        Gui.Run(Sub()
                    ' A fresh main form: the shared one is already signed in and shown by Gui.Main in other tests.
                    Dim F As New MAINFORM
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
                    F.MNUMasters.DropDownItems.Cast(Of ToolStripItem).First(Function(I) I.Text = "Class").PerformClick()
                    Assert.NotNull(Opened)
                    F.Close()
                End Sub)
    End Sub
End Class
