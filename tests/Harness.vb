' Helpers of the tests: the HelpDesk stand-in on a port of its own, the program's UI thread with
' its default forms (My.Forms), and the message boxes the program shows.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Friend Module Harness
    Friend ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), "RenlaNiaTests")
    Friend ReadOnly DataFile As String = Path.Combine(Folder, "HelpDeskData.xml")
    Friend ReadOnly StoreFile As String = Path.Combine(Folder, "PELVIRIAStore.xml")
    ''' <summary>Every message box shown in this test, as "caption: text".</summary>
    Friend ReadOnly Shown As New List(Of String)
    Private started As Boolean
    ''' <summary>Work for the one thread all tests share as the program's UI thread: under Mono
    ''' the first thread that makes a control gets the posts of every BackgroundWorker.</summary>
    Private ReadOnly Work As New Concurrent.BlockingCollection(Of Action)

    Friend ReadOnly Property Forms() As Global.RenlaNia.My.MyProject.MyForms
        Get
            Return Global.RenlaNia.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>Runs body on the UI thread with a fresh copy of the stand-in's data, closing each
    ''' message box it shows, and fails the test with the body's exception.</summary>
    Friend Sub OnUiThread(ByVal body As Action)
        If Not started Then
            Directory.CreateDirectory(Folder)
            File.Delete(StoreFile)
            Global.HelpDeskServer.HelpDeskServer.Start("http://127.0.0.1:8732/", DataFile, StoreFile)
            ' The runner's config is not the program's, so the settings src/app.config gives are set
            ' here, pointing at this stand-in.
            Setting("RenlaNia_ServiceDesk_HelpDesk") = "http://127.0.0.1:8732/ServiceDesk/HelpDeskDBClasses/HelpDesk.asmx"
            Setting("IPLookupLink") = "http://127.0.0.1:8732/ip"
            Setting("ReportLink") = "http://127.0.0.1:8732/ServiceDesk/Reports/Login.aspx"
            Setting("LocalSystemFileStorePath") = Path.Combine(Folder, "Storage")
            Dim ui As New Threading.Thread(Sub()
                                               For Each item As Action In Work.GetConsumingEnumerable()
                                                   item()
                                               Next
                                           End Sub)
            ui.IsBackground = True
            ui.SetApartmentState(Threading.ApartmentState.STA)
            ui.Start()
            started = True
        End If
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "HelpDeskData.xml"), DataFile, True)
        Shown.Clear()
        Dim failure As Exception = Nothing
        Dim done As New Threading.ManualResetEvent(False)
        Work.Add(
            Sub()
                Dim seen As New HashSet(Of Form)
                Dim culture As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture
                Dim watcher As New Timer With {.Interval = 100}
                AddHandler watcher.Tick,
                    Sub()
                        For Each box As Form In Application.OpenForms.Cast(Of Form).Where(Function(f) f.GetType().Name = "MessageBoxForm" AndAlso seen.Add(f)).ToList()
                            SyncLock Shown
                                Shown.Add(box.Text & ": " & CStr(box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box)))
                            End SyncLock
                            box.BeginInvoke(New MethodInvoker(AddressOf box.Close))
                        Next
                    End Sub
                watcher.Start()
                Try
                    body()
                Catch ex As Exception
                    failure = ex
                Finally
                    watcher.Dispose()
                    For Each open As Form In Application.OpenForms.Cast(Of Form).ToList()
                        open.Dispose()
                    Next
                    Threading.Thread.CurrentThread.CurrentCulture = culture
                    done.Set()
                End Try
            End Sub)
        done.WaitOne()
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    ''' <summary>Pumps this thread's messages until condition holds; False after the timeout.</summary>
    Friend Function PumpUntil(ByVal condition As Func(Of Boolean), Optional ByVal seconds As Integer = 20) As Boolean
        Dim deadline As Date = Now.AddSeconds(seconds)
        Do Until condition()
            If Now > deadline Then Return False
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
        Return True
    End Function

    ''' <summary>Waits for a message box holding part and returns it as "caption: text".</summary>
    Friend Function Message(ByVal part As String) As String
        Dim found As String = Nothing
        PumpUntil(Function()
                      SyncLock Shown
                          found = Shown.FirstOrDefault(Function(m) m.Contains(part))
                      End SyncLock
                      Return found IsNot Nothing
                  End Function)
        Assert.True(found IsNot Nothing, "No message with """ & part & """; shown: " & String.Join(" | ", Shown))
        Return found
    End Function

    ''' <summary>Opens the login window, the program's main form, logs in, clicking OK clicks times
    ''' in a row, and waits until the login has run its course.</summary>
    Friend Function LogIn(ByVal userName As String, ByVal password As String, Optional ByVal clicks As Integer = 1) As Global.RenlaNia.PELVIRIALogin
        Dim loginWindow As Global.RenlaNia.PELVIRIALogin = Forms.PELVIRIALogin
        loginWindow.Show()
        loginWindow.txtUserName.Text = userName
        loginWindow.txtPassword.Text = password
        For click As Integer = 1 To clicks
            loginWindow.btnOK.PerformClick()
        Next
        Assert.True(PumpUntil(Function() Not loginWindow.pbLoad.Visible), "The login did not finish")
        Return loginWindow
    End Function

    ''' <summary>Logs in with the README's user and returns the PELVIRIA Reporting window.</summary>
    Friend Function OpenReporting() As Global.RenlaNia.RenlaNia
        LogIn("deskuser", "desk123")
        Assert.True(PumpUntil(Function() Forms.RenlaNia.Visible))
        Return Forms.RenlaNia
    End Function

    ''' <summary>Fills every field of the report for one guest.</summary>
    Friend Sub FillReport(ByVal form As Global.RenlaNia.RenlaNia, ByVal guest As String, ByVal room As String)
        form.txtGuestName.Text = guest
        form.txtRoomNo.Text = room
        form.cmbGender.SelectedItem = "Female"
        form.cmbNationality.SelectedItem = "Japan"
        form.cmbVisitType.SelectedItem = "Repeat"
        form.cmbGuestCalledForAssistance.SelectedItem = "No"
        form.cmbLoginFirstAttempt.SelectedItem = "Good"
        form.cmbCyberbuttlerExperience.SelectedItem = "Excellent"
        form.cmbBrowsingExperience.SelectedItem = "Fair"
        form.txtPlansSelected.Text = "Premium day pass"
        form.txtNoOfLogins.Text = "3"
        form.txtNoOfTimesLoginFailed.Text = "1"
        form.txtReasonForLoginFailure.Text = "Wrong room number"
        form.txtGuestComments.Text = "Fast enough"
        form.txtHDEComments.Text = "Guided through the portal"
        form.cmbUsedFrom.SelectedItem = "Room"
        form.cmbUsedFromWiredWifi.SelectedItem = "Wi-Fi"
        form.cmbUsedFromBC.SelectedItem = "No"
        form.txtNoOfDevicesUsed.Text = "2"
        form.cmbCourtesyCallMade.SelectedItem = "Yes"
        form.cmbCourtesyCallMadeBy.SelectedItem = "nightdesk"
        form.txtCourtesyCallComments.Text = "Called at noon"
    End Sub

    ''' <summary>The PELVIRIA records the stand-in has stored.</summary>
    Friend Function StoredRecords() As List(Of XElement)
        Return If(File.Exists(StoreFile), XElement.Load(StoreFile).Elements().ToList(), New List(Of XElement))
    End Function

    ''' <summary>Presses a shortcut on a form as its key handling receives it.</summary>
    Friend Sub PressKeys(ByVal form As Form, ByVal keys As Keys)
        Dim args() As Object = {Windows.Forms.Message.Create(form.Handle, &H100, IntPtr.Zero, IntPtr.Zero), keys}
        form.GetType().GetMethod("ProcessCmdKey", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(form, args)
    End Sub

    ''' <summary>A value of the program's settings (My.Settings).</summary>
    Friend Property Setting(ByVal name As String) As Object
        Get
            Return Global.RenlaNia.My.MySettings.Default(name)
        End Get
        Set(ByVal value As Object)
            Global.RenlaNia.My.MySettings.Default(name) = value
        End Set
    End Property

    ''' <summary>Points the program's HelpDesk address at a closed port while action runs.</summary>
    Friend Sub WithServiceUnreachable(ByVal action As Action)
        Dim address As Object = Setting("RenlaNia_ServiceDesk_HelpDesk")
        Setting("RenlaNia_ServiceDesk_HelpDesk") = "http://127.0.0.1:9/HelpDesk.asmx"
        Try
            action()
        Finally
            Setting("RenlaNia_ServiceDesk_HelpDesk") = address
        End Try
    End Sub
End Module
