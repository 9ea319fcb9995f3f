Imports System.Collections.Concurrent
Imports System.Reflection
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs each test on one UI thread, as the program runs (its default form instances, MAINFORM among
''' them, belong to one thread), and answers the dialogs that the program opens on the way.
''' </summary>
Public Module Gui
    Private ReadOnly Work As New BlockingCollection(Of Action)
    Private UiThread As Thread
    Private ReadOnly Pending As New List(Of Func(Of Form, Boolean))
    Private Ticker As System.Windows.Forms.Timer
    ''' <summary>The text of every message box the program showed in this test.</summary>
    Public ReadOnly Messages As New List(Of String)
    Public Const AdminPassword As String = "admin"

    Public Sub Run(ByVal body As Action)
        If UiThread Is Nothing Then
            UiThread = New Thread(Sub()
                                      For Each A In Work.GetConsumingEnumerable()
                                          A()
                                      Next
                                  End Sub)
            UiThread.SetApartmentState(ApartmentState.STA)
            UiThread.IsBackground = True
            UiThread.Start()
        End If
        Dim Failure As Exception = Nothing
        Dim Done As New ManualResetEventSlim
        Work.Add(Sub()
                     Try
                         Pending.Clear() : Messages.Clear()
                         If Ticker Is Nothing Then
                             UseProgramSettings()
                             Ticker = New System.Windows.Forms.Timer With {.Interval = 50}
                             AddHandler Ticker.Tick, AddressOf Tick
                             Ticker.Start()
                         End If
                         body()
                     Catch ex As Exception
                         Failure = ex
                     Finally
                         Done.Set()
                     End Try
                 End Sub)
        If Not Done.Wait(TimeSpan.FromSeconds(60)) Then Throw New TimeoutException("the UI thread did not finish")
        If Failure IsNot Nothing Then Throw New Exception(Failure.Message, Failure)
    End Sub

    ''' <summary>
    ''' The test host is the entry assembly here, so the settings provider would not read the
    ''' program's IxleLin.exe.config: its values are applied as the program would read them.
    ''' </summary>
    Private Sub UseProgramSettings()
        Dim Config = Configuration.ConfigurationManager.OpenExeConfiguration(GetType(MAINFORM).Assembly.Location)
        Dim Section = DirectCast(Config.GetSection("applicationSettings/IxleLin.My.MySettings"), Configuration.ClientSettingsSection)
        For Each S As Configuration.SettingElement In Section.Settings
            IxleLin.My.MySettings.Default(S.Name) = S.Value.ValueXml.InnerText
        Next
    End Sub

    ''' <summary>Main form, signed in as the seed ADMIN user.</summary>
    Public Function Main() As MAINFORM
        Dim F = IxleLin.My.MyProject.Forms.MAINFORM
        If F.Username.Tag Is Nothing Then Assert.True(F.SignIn("ADMIN", AdminPassword))
        ' Shown once, so its Load builds the menus.
        If Not F.Visible Then F.Show()
        Return F
    End Function

    ''' <summary>The next open form of type T gets Act (which fills it and sets its DialogResult).</summary>
    Public Sub Answer(Of T As Form)(ByVal Act As Action(Of T))
        Pending.Add(Function(F As Form)
                        If TypeOf F IsNot T Then Return False
                        Act(DirectCast(F, T))
                        Return True
                    End Function)
    End Sub

    ''' <summary>The next message box is answered with Result; its text goes to Messages.</summary>
    Public Sub AnswerMsgBox(Optional ByVal Result As DialogResult = DialogResult.OK)
        Pending.Add(Function(F As Form)
                        If Not F.GetType.Name.Contains("MessageBox") Then Return False
                        Dim Fld = F.GetType.GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                        Messages.Add(CStr(Fld.GetValue(F)))
                        F.DialogResult = Result
                        Return True
                    End Function)
    End Sub

    ''' <summary>The next VB InputBox gets Text and OK.</summary>
    Public Sub AnswerInputBox(ByVal Text As String)
        Pending.Add(Function(F As Form)
                        ' The run-time's InputBox is a plain Form with one TextBox and an OK AcceptButton.
                        If F.GetType IsNot GetType(Form) OrElse F.AcceptButton Is Nothing Then Return False
                        F.Controls.OfType(Of TextBox).First().Text = Text
                        F.AcceptButton.PerformClick()
                        Return True
                    End Function)
    End Sub

    Private Sub Tick(ByVal sender As Object, ByVal e As EventArgs)
        If Pending.Count = 0 Then Exit Sub
        Dim Shown = Application.OpenForms.Cast(Of Form).Where(Function(F) F.Visible AndAlso F.Modal).ToList()
        If Shown.Count = 0 Then Exit Sub
        ' The answer runs on a timer of its own: Mono does not tick a timer again while its Tick
        ' runs, and an answer may open the next dialog (a list form's add dialog, an InputBox).
        Dim Act = Pending(0)
        Pending.RemoveAt(0)
        Dim Once As New System.Windows.Forms.Timer With {.Interval = 1}
        AddHandler Once.Tick, Sub()
                                  Once.Dispose()
                                  For Each F In Shown
                                      If Act(F) Then Exit Sub
                                  Next
                                  Pending.Insert(0, Act)
                              End Sub
        Once.Start()
    End Sub

    ''' <summary>A name no earlier run used.</summary>
    Public Function Unique(ByVal Prefix As String) As String
        Return Prefix & Guid.NewGuid.ToString("N").Substring(0, 6).ToUpper
    End Function
End Module
