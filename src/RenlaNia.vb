Public Class RenlaNia
    Inherits System.Windows.Forms.Form
    'Class level variables
    Dim success As Boolean = False
    Dim objServiceDesk As ServiceDesk.HelpDesk
    Dim objPELVIRIA As ServiceDesk.PELVIRIAReportSummaryProperties
    'Window messages for key presses
    Private Const WM_KEYDOWN As Integer = &H100
    Private Const WM_SYSKEYDOWN As Integer = &H104
    'Form level Events
    Private Sub RenlaNia_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        ' Logout and Ctrl+L both end here through Dispose. The report window's browser is stopped
        ' and the window disposed, and PELVIRIALogin is closed with this form.
        Report.WebBrowser1.Stop()
        Report.WebBrowser1.Hide()
        Report.Dispose()
        PELVIRIALogin.Close()
    End Sub
    'Load events for the form
    Private Sub RenlaNia_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CorrectCursor()
        FormatDate()
        LoadNation()
        LoadRatings()
        LoadRespectiveUsers()
        ' ValidateDates parses the pickers' Text, so it must run after FormatDate has set the
        ' custom format. LoadRespectiveUsers and the user name below need
        ' PELVIRIALogin.objLoginUserProperty filled before this form loads.
        ValidateDates()
        'Display the Login Name
        lblUserName.Text = PELVIRIALogin.objLoginUserProperty.UserName
    End Sub
    'Make the cursor "hand" pointing when on hyperlink
    Private Sub CorrectCursor()
        'Button cursors
        btnLogout.Cursor = Cursors.Hand
        btnSave.Cursor = Cursors.Hand
        'Combobox cursor
        cmbGender.Cursor = Cursors.Hand
        cmbNationality.Cursor = Cursors.Hand
        cmbVisitType.Cursor = Cursors.Hand
        cmbGuestCalledForAssistance.Cursor = Cursors.Hand
        cmbLoginFirstAttempt.Cursor = Cursors.Hand
        cmbCyberbuttlerExperience.Cursor = Cursors.Hand
        cmbBrowsingExperience.Cursor = Cursors.Hand
        cmbUsedFrom.Cursor = Cursors.Hand
        cmbUsedFromBC.Cursor = Cursors.Hand
        cmbUsedFromWiredWifi.Cursor = Cursors.Hand
        cmbCourtesyCallMade.Cursor = Cursors.Hand
        cmbCourtesyCallMadeBy.Cursor = Cursors.Hand
    End Sub
    'Format the Dates as ddMMMMyyyy
    Private Sub FormatDate()
        dtpDateOfCard.Format = DateTimePickerFormat.Custom
        dtpDateOfCard.CustomFormat = "ddMMMMyyyy"
        'Check In Date
        dtpCheckIn.Format = DateTimePickerFormat.Custom
        dtpCheckIn.CustomFormat = "ddMMMMyyyy"
        'Check Out Date
        dtpCheckOut.Format = DateTimePickerFormat.Custom
        dtpCheckOut.CustomFormat = "ddMMMMyyyy"
    End Sub
    'Load Nations from table
    Private Sub LoadNation()
        Dim objHelpDesk As New ServiceDesk.HelpDesk
        Dim objNations() As ServiceDesk.NationProperties
        Dim objNation As ServiceDesk.NationProperties
        objNations = objHelpDesk.LoadNations(True, True)
        If objNations IsNot Nothing Then
            For Each objNation In objNations
                cmbNationality.Items.Add(objNation.Name)
            Next
        End If
        objNations = Nothing
        ' India is appended when the service result lacks it, so the list is never empty even if
        ' LoadNations returns Nothing.
        If cmbNationality.Items.Contains("India") = False Then
            cmbNationality.Items.Add("India")
        End If
        objHelpDesk.Dispose()
        objHelpDesk = Nothing


    End Sub
    'Load the Ratings
    Private Sub LoadRatings()
        Dim objList As New ListBox
        'Add the first line as empty and we can modify the text in VB application - thus text can be modified centrally
        objList.Items.Add("")
        objList.Items.Add("Excellent")
        objList.Items.Add("Very Good")
        objList.Items.Add("Good")
        objList.Items.Add("Fair")
        objList.Items.Add("Poor")

        'Load the items in combobox from ListBox - Did like this to avoid repeating "For" loop 3 times
        For Each item In objList.Items
            cmbLoginFirstAttempt.Items.Add(item)
            cmbCyberbuttlerExperience.Items.Add(item)
            cmbBrowsingExperience.Items.Add(item)
        Next
        'Select first item in all the comboboxes
        cmbLoginFirstAttempt.SelectedIndex = 0
        cmbCyberbuttlerExperience.SelectedIndex = 0
        cmbBrowsingExperience.SelectedIndex = 0
    End Sub
    'Load respective users from DB
    Private Sub LoadRespectiveUsers()
        Dim objHelpDesk As New ServiceDesk.HelpDesk
        Dim objUsers() As ServiceDesk.UserProperties
        Dim objUser As ServiceDesk.UserProperties
        objUsers = objHelpDesk.LoadUserNamesByClientID(PELVIRIALogin.objLoginUserProperty.ClientID)
        If Not objUsers Is Nothing Then
            For Each objUser In objUsers
                cmbCourtesyCallMadeBy.Items.Add(objUser.UserName)
            Next
        End If
        objUsers = Nothing
        objHelpDesk.Dispose()
        objHelpDesk = Nothing
    End Sub
    'Logout and come to Main login page
    Private Sub btnLogout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLogout.Click
        Me.Dispose()

    End Sub
    'Save
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Save()
    End Sub
    Private Sub Save()
        'If validation is ok - i.,e., mandatory checks and masks are fine
        If Not bgWorker.IsBusy AndAlso ValidatePELVIRIAInput() = True Then
            'Show progress Bar
            pbLoad.Visible = True
            'Set cursor to waiting
            Me.Cursor = Cursors.WaitCursor
            'Create the properties for Saving
            objServiceDesk = New ServiceDesk.HelpDesk
            ' Every field is copied from the controls here, on the UI thread, because DoWork runs
            ' on a worker thread and reads only objPELVIRIA.
            objPELVIRIA = New ServiceDesk.PELVIRIAReportSummaryProperties
            objPELVIRIA.ClientID = PELVIRIALogin.objLoginUserProperty.ClientID
            objPELVIRIA.GuestName = txtGuestName.Text
            objPELVIRIA.RoomNo = txtRoomNo.Text
            objPELVIRIA.Gender = cmbGender.SelectedItem
            objPELVIRIA.Nationality = cmbNationality.SelectedItem
            objPELVIRIA.VisitType = cmbVisitType.SelectedItem
            objPELVIRIA.CalledForAssistance = cmbGuestCalledForAssistance.SelectedItem
            objPELVIRIA.Rating_BrowserExperince = cmbBrowsingExperience.SelectedItem
            objPELVIRIA.Rating_CyberButlerInteraction = cmbCyberbuttlerExperience.SelectedItem
            objPELVIRIA.Rating_LoginFirstAttempt = cmbLoginFirstAttempt.SelectedItem
            objPELVIRIA.PlansSelected = txtPlansSelected.Text
            objPELVIRIA.NoOfLogins = txtNoOfLogins.Text
            objPELVIRIA.NoOfTimesLoginFailed = txtNoOfTimesLoginFailed.Text
            objPELVIRIA.ReasonForLoginFailure = txtReasonForLoginFailure.Text
            objPELVIRIA.GuestComments = txtGuestComments.Text
            objPELVIRIA.HDEComments = txtHDEComments.Text
            objPELVIRIA.UsedFrom = cmbUsedFrom.SelectedItem
            objPELVIRIA.UsedFromBC = cmbUsedFromBC.SelectedItem
            objPELVIRIA.UsedWiredWiFi = cmbUsedFromWiredWifi.SelectedItem
            objPELVIRIA.NoOfDevicesUsed = txtNoOfDevicesUsed.Text
            objPELVIRIA.CourtesyCallMade = cmbCourtesyCallMade.SelectedItem
            objPELVIRIA.CourtesyCallMadeBy = cmbCourtesyCallMadeBy.SelectedItem
            objPELVIRIA.CourtesyCallComments = txtCourtesyCallComments.Text
            ' Dates go out as the pickers' display text: two-digit day, full month name in the
            ' current culture and four-digit year, with no separators.
            objPELVIRIA.DateOfCard = dtpDateOfCard.Text
            objPELVIRIA.CheckIn = dtpCheckIn.Text
            objPELVIRIA.CheckOut = dtpCheckOut.Text
            objPELVIRIA.CreatedBy = PELVIRIALogin.objLoginUserProperty.UserName
            'Calling Background Worker to save data in DB
            bgWorker.RunWorkerAsync("RCOM.NS")
        End If
    End Sub
    'Validate all the PELVIRIA inputs with necessary Masks and mandatory fields
    Private Function ValidatePELVIRIAInput() As Boolean
        ' Exit Function returns the Boolean default False, so each branch shows one message and
        ' fails. Checks run in this order and stop at the first failure. Login-failure count,
        ' reason and all comments may stay empty.
        If txtGuestName.Text = "" Then
            MessageBox.Show("Guest Name not entered properly", "PELVIRIA Input Validation", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Function
        ElseIf txtRoomNo.Text = "" Then
            MessageBox.Show("Room Number not entered properly", "PELVIRIA Input Validation", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Function
        ElseIf cmbGender.SelectedIndex < 0 Then
            MessageBox.Show("Gender not selected", "PELVIRIA Input Validation", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Function
        ElseIf cmbNationality.SelectedIndex < 0 Then
            MessageBox.Show("Nationality not selected", "PELVIRIA Input Validation", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Function
        ElseIf cmbVisitType.SelectedIndex < 0 Then
            MessageBox.Show("Visit Type not selected", "PELVIRIA Input Validation", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Function
        ElseIf cmbGuestCalledForAssistance.SelectedIndex < 0 Then
            MessageBox.Show("Assistance not selected", "PELVIRIA Input Validation", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Function
        ElseIf cmbLoginFirstAttempt.SelectedIndex < 1 Then
            MessageBox.Show("Login First Attempt Rating not selected", "PELVIRIA Input Validation", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Function
        ElseIf cmbCyberbuttlerExperience.SelectedIndex < 1 Then
            MessageBox.Show("Cyberbuttler Experience Rating not selected", "PELVIRIA Input Validation", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Function
        ElseIf cmbBrowsingExperience.SelectedIndex < 1 Then
            MessageBox.Show("Browsing Experience not selected", "PELVIRIA Input Validation", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Function
        ElseIf txtPlansSelected.Text = "" Then
            MessageBox.Show("Plans selected not entered properly", "PELVIRIA Input Validation", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Function
        ElseIf txtNoOfLogins.Text = "" Then
            MessageBox.Show("Number of Logins not entered properly", "PELVIRIA Input Validation", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Function
        ElseIf cmbUsedFrom.SelectedIndex < 0 Then
            MessageBox.Show("Usage Details not selected properly", "PELVIRIA Input Validation", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Function
        ElseIf cmbUsedFromBC.SelectedIndex < 0 Then
            MessageBox.Show("Usage Details not selected properly", "PELVIRIA Input Validation", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Function
        ElseIf cmbUsedFromWiredWifi.SelectedIndex < 0 Then
            MessageBox.Show("Usage Details not selected properly", "PELVIRIA Input Validation", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Function
        ElseIf txtNoOfDevicesUsed.Text = "" Then
            MessageBox.Show("Number of devices used not entered properly", "PELVIRIA Input Validation", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Function
        ElseIf cmbCourtesyCallMade.SelectedIndex < 0 Then
            MessageBox.Show("Courtesy call made not selected", "PELVIRIA Input Validation", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Function
        ElseIf cmbCourtesyCallMadeBy.SelectedIndex < 0 And cmbCourtesyCallMade.SelectedItem = "Yes" Then
            MessageBox.Show("Courtesy call made by Username not selected", "PELVIRIA Input Validation", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Function
        Else
            Return True
        End If
        Return False

    End Function
    'Clear all the textboxes and comboboxes
    Private Sub ClearAllData()
        txtGuestName.Text = ""
        txtRoomNo.Text = ""

        txtPlansSelected.Text = ""
        txtNoOfLogins.Text = ""
        txtNoOfTimesLoginFailed.Text = ""
        txtReasonForLoginFailure.Text = ""

        txtGuestComments.Text = ""
        txtHDEComments.Text = ""
        txtCourtesyCallComments.Text = ""

        txtNoOfDevicesUsed.Text = ""

        cmbGender.SelectedIndex = -1
        cmbNationality.SelectedIndex = -1
        cmbVisitType.SelectedIndex = -1

        cmbGuestCalledForAssistance.SelectedIndex = -1

        cmbLoginFirstAttempt.SelectedIndex = -1
        cmbCyberbuttlerExperience.SelectedIndex = -1
        cmbBrowsingExperience.SelectedIndex = -1

        cmbUsedFrom.SelectedIndex = -1
        cmbUsedFromBC.SelectedIndex = -1
        cmbUsedFromWiredWifi.SelectedIndex = -1

        ' Index -1 matches neither "Yes" nor "No" in the SelectedIndexChanged handler, so the
        ' comments box and Made By keep whatever enabled state the last choice left.
        cmbCourtesyCallMade.SelectedIndex = -1
        cmbCourtesyCallMadeBy.SelectedIndex = -1
    End Sub
    'Validate number in textboxes
    Private Sub ValidateNumberInTextBox(ByVal txtBox As TextBox)
        'If entered is not a number, then move it to clear mode
        If Not IsNumeric(txtBox.Text) Then
            txtBox.Text = ""
        End If
        'If "." is entered, then move it to clear mode
        If txtBox.Text.Contains(".") Then
            txtBox.Text = txtBox.Text.Replace(".", "")
            txtBox.SelectionStart = txtBox.Text.Length
        End If
        If txtBox.Text.Contains(",") Then
            txtBox.Text = txtBox.Text.Replace(",", "")
            txtBox.SelectionStart = txtBox.Text.Length
        End If
        'Remove additional spaces entered
        txtBox.Text = txtBox.Text.Trim
    End Sub
    'Validate Room Number
    Private Sub txtRoomNo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtRoomNo.TextChanged
        'Validate Number
        ValidateNumberInTextBox(txtRoomNo)
        'If the room number starts with zero, then remove it
        If txtRoomNo.Text.StartsWith("0") Then
            ' A room number of "007" becomes "7". An all-zero entry such as "00" becomes "", which
            ' validation then reports as not entered.
            txtRoomNo.Text = txtRoomNo.Text.TrimStart("0"c)
        End If
        'Set it to end position
        txtRoomNo.Select(txtRoomNo.Text.Count, 0)
    End Sub
    'Validate for numbers of logins
    Private Sub txtNoOfLogins_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtNoOfLogins.TextChanged
        ValidateNumberInTextBox(txtNoOfLogins)
    End Sub
    'Validate for number of time login failed
    Private Sub txtNoOfTimesLoginFailed_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtNoOfTimesLoginFailed.TextChanged
        ValidateNumberInTextBox(txtNoOfTimesLoginFailed)
    End Sub
    'Validate for number of devices used
    Private Sub txtNoOfDevicesUsed_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtNoOfDevicesUsed.TextChanged
        ValidateNumberInTextBox(txtNoOfDevicesUsed)
    End Sub
    Private Sub cmbCourtesyCallMade_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbCourtesyCallMade.SelectedIndexChanged
        'Enable or disable required fields based on Courtesy Call selected indexes
        If cmbCourtesyCallMade.SelectedItem = "Yes" Then
            txtCourtesyCallComments.Enabled = True
            cmbCourtesyCallMadeBy.Enabled = True
        ElseIf cmbCourtesyCallMade.SelectedItem = "No" Then
            ' "No" empties and locks the call comments and Made By, so a saved "No" carries no
            ' call details.
            txtCourtesyCallComments.Text = ""
            cmbCourtesyCallMadeBy.SelectedIndex = -1
            txtCourtesyCallComments.Enabled = False
            cmbCourtesyCallMadeBy.Enabled = False
        End If
    End Sub
    'Window styles of the borderless form
    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            'Add system menu and minimize box, remove maximize box
            Dim cp As CreateParams = MyBase.CreateParams
            ' &H80000 is WS_SYSMENU and &H20000 is WS_MINIMIZEBOX. On a borderless form these let
            ' the taskbar button show the system menu and minimize or restore the window. Clearing
            ' &H10000, WS_MAXIMIZEBOX, keeps the fixed 850x550 layout from being maximized.
            cp.Style = cp.Style Or &H80000 Or &H20000
            cp.Style = cp.Style And Not &H10000
            Return cp
        End Get
    End Property
    'Shortcut commands
    Protected Overrides Function ProcessCmdKey(ByRef msg As Message, ByVal keydata As Keys) As Boolean
        Try
            ''Make the Key definitions
            If (msg.Msg = WM_KEYDOWN) Or (msg.Msg = WM_SYSKEYDOWN) Then
                Select Case keydata
                    'Save - CTRL + S
                    Case Keys.Control Or Keys.S
                        Save()
                        'CTRL + M - Minimize
                    Case Keys.Control Or Keys.M
                        Me.WindowState = FormWindowState.Minimized
                        'CTRL + C - Clear ALL
                    Case Keys.Control Or Keys.C
                        ClearAllData()
                        'CTRL + L - Close
                    Case Keys.Control Or Keys.L
                        Dispose()
                End Select
            End If
        Catch ex As Exception
            MessageBox.Show("Time out / Technical Error. Please try again." & Environment.NewLine & "If this problem persists, please contact System Admin.", "PELVIRIA099 - Exception on click of Short Cuts", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Function
    'Create file in DB through Background Worker
    Private Sub bgWorker_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles bgWorker.DoWork
        Try
            ' The exception is caught here, so RunWorkerCompleted never sees e.Error and decides
            ' the outcome from success alone. objPELVIRIA and objServiceDesk are released here, and
            ' Save creates new ones before each run.
            success = objServiceDesk.SavePELVIRIA(objPELVIRIA)
            objPELVIRIA = Nothing
            objServiceDesk.Dispose()
            objServiceDesk = Nothing
        Catch ex As Exception
            success = False
            objServiceDesk.Dispose()
            MsgBox(ex.ToString)
        End Try
    End Sub
    'After Bg work is completed
    Private Sub bgWorker_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgWorker.RunWorkerCompleted
        pbLoad.Visible = False
        'Set cursor to default
        Me.Cursor = Cursors.Default
        If success = True Then
            MessageBox.Show("PELVIRIA Posted Successfully", "Creating PELVIRIA", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            ' The form is cleared only after a successful save, so a failed entry stays on screen
            ' for another try.
            ClearAllData()
        Else
            MessageBox.Show("Time out / Technical Error. Please try again." & Environment.NewLine & "If this problem persists, please contact System Admin.", "PELVIRIA099 - Exception on creating PELVIRIA", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub
    Private Sub dtpCheckIn_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtpCheckIn.ValueChanged
        ValidateDates()
    End Sub
    Private Sub ValidateDates()
        ' Check-out and card date may not precede check-in, and check-in and the card date may not
        ' pass today. This runs again whenever check-in changes, so both floors follow it.
        If dtpCheckIn.Value.Date > Now.Date Then dtpCheckIn.Value = Now.Date
        dtpCheckOut.MinDate = CDate(dtpCheckIn.Text)
        dtpDateOfCard.MinDate = CDate(dtpCheckIn.Text)
        dtpDateOfCard.MaxDate = Now.Date
        'Default checkout date to checkin date
        If dtpCheckOut.Value.Date < dtpCheckIn.Value.Date Then
            dtpCheckOut.Text = dtpCheckIn.Text
        End If
        If dtpDateOfCard.Value.Date < dtpCheckIn.Value.Date Then
            dtpDateOfCard.Text = dtpCheckIn.Text
        End If
    End Sub
    'If none of the above is selected then make the others non selectable
    Private Sub cmbUsedFrom_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbUsedFrom.SelectedIndexChanged
        ' Index 3 is "None of the above" here and "None" in cmbUsedFromWiredWifi, so both designer
        ' item lists must keep that order. Any other choice resets Wired/Wi-Fi to -1, so it has to
        ' be picked again before validation passes.
        If cmbUsedFrom.SelectedIndex = 3 Then
            cmbUsedFromWiredWifi.SelectedIndex = 3
            cmbUsedFromWiredWifi.Enabled = False
        Else
            cmbUsedFromWiredWifi.SelectedIndex = -1
            cmbUsedFromWiredWifi.Enabled = True
        End If
    End Sub
    'Go to Reports page
    Private Sub lnklblReports_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnklblReports.LinkClicked
        Report.Show()
    End Sub


    Private Sub txtGuestName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtGuestName.TextChanged
        ' Leading spaces are removed; the spaces inside a name stay.
        txtGuestName.Text = txtGuestName.Text.TrimStart
    End Sub

  
End Class
