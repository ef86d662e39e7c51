''' <summary>
''' Tests the PELVIRIA Reporting window after a real login through OpenReporting: what its load
''' fills in, saving a report, the checks that stop a save, the rules typed input and choices
''' follow, shortcuts, logout, error logging and the reports link. Saved records are read back with
''' StoredRecords, which parses the store file the HelpDesk server writes. That file is deleted only
''' when the harness first starts, so records pile up over the run and tests compare counts or take
''' the last record rather than fixed positions. Every message box is caught and closed by the
''' harness, and tests wait for one by part of its text.
''' </summary>
Public Class ReportingTests

    <Fact>
    Public Sub LoadFillsListsUserNameAndDateRules()
        OnUiThread(
            Sub()
                Dim form As Global.RenlaNia.RenlaNia = OpenReporting()
                Assert.Equal({"France", "Germany", "Japan", "India"}, form.cmbNationality.Items.Cast(Of String))
                For Each rating As ComboBox In {form.cmbLoginFirstAttempt, form.cmbCyberbuttlerExperience, form.cmbBrowsingExperience}
                    ' Each rating list starts with an empty item, and it is that item, not no
                    ' selection, that is chosen on load.
                    Assert.Equal({"", "Excellent", "Very Good", "Good", "Fair", "Poor"}, rating.Items.Cast(Of String))
                    Assert.Equal(0, rating.SelectedIndex)
                Next
                ' Every user is offered as the one who made the courtesy call, including the
                ' disabled olddesk and supportadmin, whom the login refuses.
                Assert.Equal({"deskuser", "nightdesk", "olddesk", "supportadmin"}, form.cmbCourtesyCallMadeBy.Items.Cast(Of String))
                Assert.Equal("deskuser", form.lblUserName.Text)
                For Each picker As DateTimePicker In {form.dtpCheckIn, form.dtpCheckOut, form.dtpDateOfCard}
                    Assert.Equal("ddMMMMyyyy", picker.CustomFormat)
                Next
                ' Check-out and card date may not come before check-in, and the card date may not
                ' pass today.
                Assert.Equal(form.dtpCheckIn.Value.Date, form.dtpCheckOut.MinDate)
                Assert.Equal(form.dtpCheckIn.Value.Date, form.dtpDateOfCard.MinDate)
                Assert.Equal(Now.Date, form.dtpDateOfCard.MaxDate)
                Assert.Empty(Shown)
            End Sub)
    End Sub

    <Fact>
    Public Sub SaveSendsEveryFieldThenClearsTheForm()
        OnUiThread(
            Sub()
                Dim form As Global.RenlaNia.RenlaNia = OpenReporting()
                ' Taken before the save because earlier tests have already stored records.
                Dim before As Integer = StoredRecords().Count
                FillReport(form, "Ann Lee", "204")
                ' The record stores each date as the picker's displayed text, in its custom
                ' format, so the expected values are read from the pickers rather than built here.
                Dim dates() As String = {form.dtpDateOfCard.Text, form.dtpCheckIn.Text, form.dtpCheckOut.Text}
                ' A second click while the save runs is not taken: one record.
                form.btnSave.PerformClick()
                form.btnSave.PerformClick()
                ' Message waits for the box, so by the next line the save has run; the whole
                ' caption and text are compared.
                Assert.Equal("Creating PELVIRIA: PELVIRIA Posted Successfully", Message("Posted"))
                Dim record As XElement = StoredRecords().Last()
                ' Exactly one more record shows that the second click posted nothing.
                Assert.Equal(before + 1, StoredRecords().Count)
                ' ClientID and CreatedBy come from the login, not the form; the keys must match
                ' the stored element names letter for letter, Rating_BrowserExperince included,
                ' because Element matches names exactly.
                Dim expected As New Dictionary(Of String, String) From {
                    {"ClientID", "1"}, {"GuestName", "Ann Lee"}, {"RoomNo", "204"}, {"Gender", "Female"}, {"Nationality", "Japan"},
                    {"VisitType", "Repeat"}, {"CalledForAssistance", "No"}, {"Rating_LoginFirstAttempt", "Good"},
                    {"Rating_CyberButlerInteraction", "Excellent"}, {"Rating_BrowserExperince", "Fair"}, {"PlansSelected", "Premium day pass"},
                    {"NoOfLogins", "3"}, {"NoOfTimesLoginFailed", "1"}, {"ReasonForLoginFailure", "Wrong room number"},
                    {"GuestComments", "Fast enough"}, {"HDEComments", "Guided through the portal"}, {"UsedFrom", "Room"},
                    {"UsedFromBC", "No"}, {"UsedWiredWiFi", "Wi-Fi"}, {"NoOfDevicesUsed", "2"}, {"CourtesyCallMade", "Yes"},
                    {"CourtesyCallMadeBy", "nightdesk"}, {"CourtesyCallComments", "Called at noon"},
                    {"DateOfCard", dates(0)}, {"CheckIn", dates(1)}, {"CheckOut", dates(2)}, {"CreatedBy", "deskuser"}}
                For Each field As KeyValuePair(Of String, String) In expected
                    ' A missing element makes Element return Nothing and .Value throw, so a field
                    ' left out fails the test just as a wrong value does.
                    Assert.Equal(field.Value, record.Element(field.Key).Value)
                Next
                ' After a successful post, text boxes are emptied and lists have no selection at
                ' all (-1), not their empty first item.
                Assert.Equal("", form.txtGuestName.Text)
                Assert.Equal("", form.txtRoomNo.Text)
                Assert.Equal(-1, form.cmbNationality.SelectedIndex)
                Assert.Equal(-1, form.cmbCourtesyCallMade.SelectedIndex)

                ' A second guest, whose courtesy call was not made, needs no Made By.
                Shown.Clear()
                FillReport(form, "Bo Chan", "310")
                ' Switching to No after FillReport chose nightdesk clears and disables Made By and
                ' the comments (see FieldRules), so the save must pass its checks without them.
                form.cmbCourtesyCallMade.SelectedItem = "No"
                form.btnSave.PerformClick()
                Message("Posted Successfully")
                record = StoredRecords().Last()
                Assert.Equal("Bo Chan", record.<GuestName>.Value)
                Assert.Equal("310", record.<RoomNo>.Value)
                Assert.Equal("No", record.<CourtesyCallMade>.Value)
                ' Made By is left out of the record entirely, while the comments element is sent
                ' empty.
                Assert.Empty(record.<CourtesyCallMadeBy>)
                Assert.Equal("", record.<CourtesyCallComments>.Value)
            End Sub)
    End Sub

    <Fact>
    Public Sub FailedSaveShowsErrorAndKeepsTheEntry()
        OnUiThread(
            Sub()
                Dim form As Global.RenlaNia.RenlaNia = OpenReporting()
                FillReport(form, "Ann Lee", "204")
                ' A first save that succeeds shows the server is reachable and sets the count to
                ' compare against.
                form.btnSave.PerformClick()
                Message("Posted Successfully")
                Dim count As Integer = StoredRecords().Count
                Shown.Clear()
                FillReport(form, "Cy Dorn", "415")
                ' WithServiceUnreachable restores the address in Finally, so later tests reach the
                ' server again even if this one fails.
                WithServiceUnreachable(
                    Sub()
                        form.btnSave.PerformClick()
                        ' The message is awaited inside the block so the save runs while the
                        ' address still points at the closed port.
                        Message("PELVIRIA099 - Exception on creating PELVIRIA: Time out / Technical Error")
                    End Sub)
                ' A failed save stores nothing and, unlike a successful one, leaves every field as
                ' entered.
                Assert.Equal(count, StoredRecords().Count)
                Assert.Equal("Cy Dorn", form.txtGuestName.Text)
                Assert.Equal("Japan", form.cmbNationality.SelectedItem)
                Assert.DoesNotContain(Shown, Function(m) m.Contains("Posted"))
            End Sub)
    End Sub

    <Theory>
    <InlineData("txtGuestName", "Guest Name not entered properly")>
    <InlineData("cmbNationality", "Nationality not selected")>
    <InlineData("txtNoOfDevicesUsed", "Number of devices used not entered properly")>
    <InlineData("cmbCourtesyCallMadeBy", "Courtesy call made by Username not selected")>
    Public Sub SaveStopsAtTheFirstFailedCheck(ByVal emptied As String, ByVal expected As String)
        OnUiThread(
            Sub()
                Dim form As Global.RenlaNia.RenlaNia = OpenReporting()
                Dim count As Integer = StoredRecords().Count
                FillReport(form, "Ann Lee", "204")
                ' Room number, checked after the guest name, is emptied too: only the first check speaks.
                If emptied = "txtGuestName" Then form.txtRoomNo.Text = ""
                ' The control is read through a non-public instance property of that name, so each
                ' row names only the control; a name without such a property makes GetValue throw.
                Dim control As Object = form.GetType().GetProperty(emptied, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(form)
                If TypeOf control Is TextBox Then
                    CType(control, TextBox).Text = ""
                Else
                    ' For cmbCourtesyCallMadeBy this leaves Made By empty while FillReport's Yes
                    ' still asks for it.
                    CType(control, ComboBox).SelectedIndex = -1
                End If
                form.btnSave.PerformClick()
                Assert.Equal("PELVIRIA Input Validation: " & expected, Message(expected))
                ' The condition is never true, so this always pumps a full second, long enough for
                ' the harness's 100 ms watcher to catch any further box before Assert.Single.
                PumpUntil(Function() False, 1)
                Assert.Single(Shown)
                Assert.Equal(count, StoredRecords().Count)
            End Sub)
    End Sub

    <Fact>
    Public Sub FieldRules()
        OnUiThread(
            Sub()
                Dim form As Global.RenlaNia.RenlaNia = OpenReporting()
                ' Observed input rules: "0070" becomes "70", "12a" and "two" become empty, and
                ' "3.5" and "1,2" lose their separator, giving "35" and "12".
                form.txtRoomNo.Text = "0070"
                Assert.Equal("70", form.txtRoomNo.Text)
                form.txtRoomNo.Text = "12a"
                Assert.Equal("", form.txtRoomNo.Text)
                form.txtNoOfLogins.Text = "3.5"
                Assert.Equal("35", form.txtNoOfLogins.Text)
                form.txtNoOfTimesLoginFailed.Text = "two"
                Assert.Equal("", form.txtNoOfTimesLoginFailed.Text)
                form.txtNoOfDevicesUsed.Text = "1,2"
                Assert.Equal("12", form.txtNoOfDevicesUsed.Text)
                ' Typed one character at a time so the box's handling runs at each step: the
                ' leading spaces are dropped, the inner space kept.
                For Each typed As Char In "  Ann Lee"
                    form.txtGuestName.AppendText(typed)
                Next
                Assert.Equal("Ann Lee", form.txtGuestName.Text)

                form.cmbCourtesyCallMade.SelectedItem = "No"
                Assert.False(form.txtCourtesyCallComments.Enabled)
                form.cmbCourtesyCallMade.SelectedItem = "Yes"
                Assert.True(form.txtCourtesyCallComments.Enabled)
                Assert.True(form.cmbCourtesyCallMadeBy.Enabled)
                form.txtCourtesyCallComments.Text = "Called"
                form.cmbCourtesyCallMadeBy.SelectedItem = "nightdesk"
                ' Going back to No clears the comments and Made By and disables Made By, so no
                ' stale courtesy data can be saved.
                form.cmbCourtesyCallMade.SelectedItem = "No"
                Assert.Equal("", form.txtCourtesyCallComments.Text)
                Assert.Equal(-1, form.cmbCourtesyCallMadeBy.SelectedIndex)
                Assert.False(form.cmbCourtesyCallMadeBy.Enabled)

                ' None of the above forces Wired/Wi-Fi to None and locks it; another place clears
                ' that choice (-1) and unlocks it.
                form.cmbUsedFrom.SelectedItem = "None of the above"
                Assert.Equal("None", form.cmbUsedFromWiredWifi.SelectedItem)
                Assert.False(form.cmbUsedFromWiredWifi.Enabled)
                form.cmbUsedFrom.SelectedItem = "Public Area"
                Assert.Equal(-1, form.cmbUsedFromWiredWifi.SelectedIndex)
                Assert.True(form.cmbUsedFromWiredWifi.Enabled)

                form.dtpCheckIn.Value = Now.Date.AddDays(-10)
                form.dtpCheckOut.Value = Now.Date.AddDays(-8)
                ' Moving check-in from day -10 to day -5, past the check-out at -8, pulls
                ' check-out up to -5 and moves both minimum dates with it.
                form.dtpCheckIn.Value = Now.Date.AddDays(-5)
                Assert.Equal(Now.Date.AddDays(-5), form.dtpCheckOut.MinDate)
                Assert.Equal(Now.Date.AddDays(-5), form.dtpCheckOut.Value.Date)
                Assert.Equal(Now.Date.AddDays(-5), form.dtpDateOfCard.MinDate)
                ' Check-in may not pass today, as the card date may not: a later day is taken back.
                form.dtpCheckIn.Value = Now.Date.AddDays(1)
                Assert.Equal(Now.Date, form.dtpCheckIn.Value.Date)
                Assert.Equal(Now.Date, form.dtpDateOfCard.MinDate)
            End Sub)
    End Sub

    <Fact>
    Public Sub Shortcuts()
        OnUiThread(
            Sub()
                Dim form As Global.RenlaNia.RenlaNia = OpenReporting()
                FillReport(form, "Ann Lee", "204")
                ' PressKeys passes a WM_KEYDOWN message (0x100) straight to ProcessCmdKey; Ctrl+C
                ' clears the form rather than copying.
                PressKeys(form, Keys.Control Or Keys.C)
                Assert.Equal("", form.txtGuestName.Text)
                Assert.Equal(-1, form.cmbGender.SelectedIndex)
                ' Clearing leaves the ratings with no selection, unlike the empty item chosen on
                ' load.
                Assert.Equal(-1, form.cmbLoginFirstAttempt.SelectedIndex)

                FillReport(form, "Di Eze", "118")
                PressKeys(form, Keys.Control Or Keys.S)
                Message("Posted Successfully")
                Assert.Equal("Di Eze", StoredRecords().Last().<GuestName>.Value)

                ' Ctrl+L logs out, disposing the reporting window.
                PressKeys(form, Keys.Control Or Keys.L)
                Assert.True(form.IsDisposed)
            End Sub)
    End Sub

    <Fact>
    Public Sub LogoutClosesAllWindows()
        OnUiThread(
            Sub()
                Dim form As Global.RenlaNia.RenlaNia = OpenReporting()
                Dim loginWindow As Global.RenlaNia.PELVIRIALogin = Forms.PELVIRIALogin
                ' Logout disposes the hidden login window too, and no visible form is left.
                form.btnLogout.PerformClick()
                Assert.True(form.IsDisposed)
                Assert.True(loginWindow.IsDisposed)
                Assert.Empty(Application.OpenForms.Cast(Of Form).Where(Function(f) f.Visible))
            End Sub)
    End Sub

    <Fact>
    Public Sub TechnicalLoginErrorIsLoggedAndUnaskedMessagesAreNot()
        OnUiThread(
            Sub()
                Dim logFolder As String = Path.Combine(Folder, "Storage", "Log")
                ' The file name uses day, month and year without zero padding, so the 5th day of
                ' month 3 gives "5-3-" followed by the year.
                Dim day As String = Now.Day & "-" & Now.Month & "-" & Now.Year
                ' Deleted first so that no log left by an earlier test can satisfy the checks
                ' below.
                If Directory.Exists(logFolder) Then Directory.Delete(logFolder, True)
                LogIn("nobody", "x")
                Message("does not exist")
                ' A refusal for an unknown user is not logged.
                Assert.False(File.Exists(Path.Combine(logFolder, day & "_LF001 - Login failed.log")))
                WithServiceUnreachable(Sub() LogIn("deskuser", "desk123"))
                Message("LF001 - Login button click: Time out / Technical Error")
                ' The unreachable server makes login fail technically, and that failure goes to a
                ' log named after the day and the error.
                Dim log As String = File.ReadAllText(Path.Combine(logFolder, day & "_LF001 - Login button click.log"))
                Assert.Contains(" -- Date and Time happened: ", log)
                Assert.Contains("Error Message: ", log)
                Assert.Contains("Method Name: bgWorker_DoWork", log)
                Assert.Matches("File Name: .*PELVIRIALogin.vb", log)
                ' The log names the method and source file that failed and a line number starting
                ' with a nonzero digit.
                Assert.Matches("Line Number: [1-9]", log)
            End Sub)
    End Sub

    <Fact>
    Public Sub ReportsLinkOpensReportWindowThatSignsInAfterTheWait()
        OnUiThread(
            Sub()
                Dim form As Global.RenlaNia.RenlaNia = OpenReporting()
                Dim link As LinkLabel = form.lnklblReports
                ' OnLinkClicked is invoked with the label's first link, raising LinkClicked as a
                ' click would.
                link.GetType().GetMethod("OnLinkClicked", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(link, {New LinkLabelLinkClickedEventArgs(link.Links(0))})
                Dim report As Global.RenlaNia.Report = Forms.Report
                Assert.True(report.Visible)
                ' At first the report window shows the progress bar and its login button.
                Assert.True(report.pbLoad.Visible)
                Assert.True(report.btnLogin.Visible)
                ' Up to 15 seconds are allowed for the sign-in to finish and hide the button,
                ' after which the browser shows in a maximized window.
                Assert.True(PumpUntil(Function() Not report.btnLogin.Visible, 15))
                Assert.False(report.pbLoad.Visible)
                Assert.True(report.WebBrowser1.Visible)
                Assert.Equal(FormWindowState.Maximized, report.WindowState)
            End Sub)
    End Sub
End Class
