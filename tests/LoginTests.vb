''' <summary>
''' Tests the login window on the one UI thread the harness shares, each body driving controls
''' directly and pumping messages until the work behind them ends. OnUiThread copies the unchanged
''' HelpDesk data before each test, so a test that needs other data edits a loaded copy and saves it
''' over that file before logging in. Refusals are read from the message boxes the harness records
''' and closes. Each test checks the refusals and the reporting window by what the user would see,
''' and the service's event-based async call by its result.
''' </summary>
Public Class LoginTests

    <Fact>
    Public Sub StartShowsLoginWindowWhoseOkNeedsBothFieldsAndCancelCloses()
        OnUiThread(
            Sub()
                ' MyApplication is created but never run, and its protected OnCreateMainForm is
                ' invoked and its non-public MainForm read by reflection, so startup's choice of
                ' form is checked without starting a second message loop.
                Dim application As New Global.RenlaNia.My.MyApplication
                Dim flags As Reflection.BindingFlags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
                application.GetType().GetMethod("OnCreateMainForm", flags).Invoke(application, Nothing)
                Dim loginWindow As Global.RenlaNia.PELVIRIALogin = CType(application.GetType().GetProperty("MainForm", flags).GetValue(application), Global.RenlaNia.PELVIRIALogin)
                ' The other tests drive Forms.PELVIRIALogin, so the form startup shows must be
                ' that same default instance.
                Assert.Same(Forms.PELVIRIALogin, loginWindow)
                loginWindow.Show()
                Assert.Equal("Login - PELVIRIA", loginWindow.Text)
                Assert.False(loginWindow.btnOK.Enabled)
                loginWindow.txtUserName.Text = "deskuser"
                Assert.False(loginWindow.btnOK.Enabled)
                loginWindow.txtPassword.Text = "desk123"
                Assert.True(loginWindow.btnOK.Enabled)
                ' Clearing the user name after both fields were filled must disable OK again, so
                ' the button follows every change of either field rather than staying enabled.
                loginWindow.txtUserName.Text = ""
                Assert.False(loginWindow.btnOK.Enabled)
                loginWindow.Cancel.PerformClick()
                ' Cancel must dispose the window, not merely hide it.
                Assert.True(loginWindow.IsDisposed)
            End Sub)
    End Sub

    <Fact>
    Public Sub LogInOpensReportingWindowWithUserName()
        OnUiThread(
            Sub()
                ' A second click while the login runs is not taken.
                Dim loginWindow As Global.RenlaNia.PELVIRIALogin = LogIn("deskuser", "desk123", 2)
                ' LogIn returns once the progress bar hides, which can come before the reporting
                ' window shows, so this pumps again.
                Assert.True(PumpUntil(Function() Forms.RenlaNia.Visible))
                Assert.Equal("PELVIRIA Reporting", Forms.RenlaNia.Text)
                Assert.Equal("deskuser", Forms.RenlaNia.lblUserName.Text)
                Assert.False(loginWindow.Visible)
                ' The second click must raise no message box.
                Assert.Empty(Shown)
            End Sub)
    End Sub

    <Theory>
    <InlineData("nobody", "x", "after wrong password", "LF001 - Login failed: Username nobody does not exist")>
    <InlineData("olddesk", "old123", "", "Username olddesk has been disabled")>
    <InlineData("deskuser", "wrong", "", "The password you have entered for User: deskuser is wrong")>
    <InlineData("deskuser", "desk123", "culture", "The format in your system is:dd/MM/yyyy")>
    <InlineData("deskuser", "desk123", "version", "New Version - Service Desk: A new version of the PELVIRIA Application is available")>
    <InlineData("deskuser", "desk123", "address", "This IP is not allowed.")>
    <InlineData("supportadmin", "admin123", "", "You are not allowed to use this application.")>
    Public Sub LogInRefusal(ByVal userName As String, ByVal password As String, ByVal change As String, ByVal expected As String)
        ' Loaded from the unchanged file in the output folder; the body saves it over the copy
        ' OnUiThread has just made, so each row's change holds for that test only.
        Dim data As XElement = XElement.Load(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "HelpDeskData.xml"))
        OnUiThread(
            Sub()
                ' The en-GB short date pattern is dd/MM/yyyy, as the expected message shows;
                ' OnUiThread puts the thread's culture back when the body ends.
                If change = "culture" Then Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("en-GB")
                If change = "version" Then data.@Version = "V1.0.4"
                If change = "address" Then data.<AllowedIP>.Remove()
                data.Save(DataFile)
                ' The unknown-user row follows a wrong password for a real user, so it checks that
                ' the earlier failure does not change the next refusal; clearing Shown leaves
                ' Assert.Single counting only the second login.
                If change = "after wrong password" Then
                    LogIn("deskuser", "wrong")
                    Message("is wrong")
                    Shown.Clear()
                End If
                LogIn(userName, password)
                Message(expected)
                Assert.Single(Shown)
                Assert.False(Forms.RenlaNia.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub AsyncCallRaisesItsCompletedEventWithTheResult()
        OnUiThread(
            Sub()
                Dim service As New Global.RenlaNia.ServiceDesk.HelpDesk
                Dim result As Global.RenlaNia.ServiceDesk.GetVersionCompletedEventArgs = Nothing
                AddHandler service.GetVersionCompleted, Sub(sender, e) result = e
                service.GetVersionAsync()
                ' The completed event is posted back to this thread, which the test body holds, so
                ' the handler runs only inside the DoEvents of PumpUntil.
                Assert.True(PumpUntil(Function() result IsNot Nothing))
                Assert.Null(result.Error)
                ' The unchanged data copied by OnUiThread yields V1.0.3; the version row above
                ' sets V1.0.4 to get its refusal.
                Assert.Equal("V1.0.3", result.Result)
            End Sub)
    End Sub
End Class
