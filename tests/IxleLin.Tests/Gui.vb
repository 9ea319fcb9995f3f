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
    ' The forms already given their answer, which a later tick must not answer again.
    Private ReadOnly Answered As New List(Of Form)
    Private Ticker As System.Windows.Forms.Timer
    Private ActFailure As Exception
    Private Thrown As Exception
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
                         Pending.Clear() : Messages.Clear() : Answered.Clear() : ActFailure = Nothing
                         If Ticker Is Nothing Then
                             UseProgramSettings()
                             Ticker = New System.Windows.Forms.Timer With {.Interval = 50}
                             AddHandler Ticker.Tick, AddressOf Tick
                             ' Mono ends the application on an exception no handler caught; the test fails with it instead.
                             AddHandler Application.ThreadException, Sub(s, ev) Thrown = ev.Exception
                             Ticker.Start()
                         End If
                         Thrown = Nothing
                         body()
                         If Thrown IsNot Nothing Then Throw Thrown
                         Failure = ActFailure
                     Catch ex As Exception
                         Failure = If(ActFailure, ex)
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

    ''' <summary>Main form, signed in as the seed ADMIN user and shown with its menu.</summary>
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
                        ' Run after the timer's Tick returns: Mono fires no Tick while one runs, so a dialog that Act
                        ' opens would never be answered.
                        ' A failure there closes the dialog and fails the test.
                        F.BeginInvoke(Sub()
                                          Try
                                              Act(DirectCast(F, T))
                                          Catch ex As Exception
                                              If ActFailure Is Nothing Then ActFailure = ex
                                              F.DialogResult = DialogResult.Cancel
                                          End Try
                                      End Sub)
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
        ' The first queued answer that fits the form, so one left unused (the sign-in prompts of a main
        ' form that an earlier test signed in) holds up none after it. It is taken off the queue before it
        ' runs, so dialogs it opens in turn are not answered by it again.
        For Each F As Form In Application.OpenForms.Cast(Of Form).ToList()
            If Not (F.Visible AndAlso F.Modal) OrElse Answered.Contains(F) Then Continue For
            For I As Integer = 0 To Pending.Count - 1
                Dim Answer = Pending(I)
                Pending.RemoveAt(I)
                If Answer(F) Then Answered.Add(F) : Exit Sub
                Pending.Insert(I, Answer)
            Next
        Next
    End Sub

    ''' <summary>Clicks MAINFORM's menu item Text and returns the form of type T that it showed.</summary>
    Public Function Open(Of T As Form)(ByVal Text As String) As T
        Main().MENU.Items.OfType(Of ToolStripMenuItem).SelectMany(Function(Top) Top.DropDownItems.OfType(Of ToolStripItem)).First(Function(I) I.Text = Text).PerformClick()
        Return Application.OpenForms.OfType(Of T).Last()
    End Function

    ''' <summary>Raises an event as the user would, through the control's own OnX method: Raise(G, "OnKeyPress", args).</summary>
    Public Sub Raise(ByVal Target As Object, ByVal Method As String, ByVal E As EventArgs)
        Target.GetType.GetMethod(Method, BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, {E.GetType}, Nothing).Invoke(Target, {E})
    End Sub

    ''' <summary>Raises Click as the user's click does (most of the forms' buttons are labels).</summary>
    Public Sub Click(ByVal C As Control)
        Raise(C, "OnClick", EventArgs.Empty)
    End Sub

    ''' <summary>Runs Sql on the program's connection with Values as @P0, @P1...; the first cell of its result.</summary>
    Public Function Exec(ByVal Sql As String, ByVal ParamArray Values() As Object) As Object
        Return General_Class.ParamExecute(Sql, Values)
    End Function

    ''' <summary>A name no earlier run used.</summary>
    Public Function Unique(ByVal Prefix As String) As String
        Return Prefix & Guid.NewGuid.ToString("N").Substring(0, 6).ToUpper
    End Function
End Module
