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
                         Pending.Clear() : Messages.Clear() : Answered.Clear()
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
                        ' Run after this tick (Mono does not re-enter a timer's Tick), so the dialogs Act opens are answered too.
                        F.BeginInvoke(Sub() Act(DirectCast(F, T)))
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
        For Each F As Form In Application.OpenForms.Cast(Of Form).ToList()
            If F.Visible AndAlso F.Modal AndAlso Not Answered.Contains(F) AndAlso Pending(0)(F) Then Answered.Add(F) : Pending.RemoveAt(0) : Exit Sub
        Next
    End Sub

    ''' <summary>A name no earlier run used.</summary>
    Public Function Unique(ByVal Prefix As String) As String
        Return Prefix & Guid.NewGuid.ToString("N").Substring(0, 6).ToUpper
    End Function
End Module
