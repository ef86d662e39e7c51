''' <summary>
''' Runs a login form whose OK button passes the typed username and password to a background worker.
''' The worker makes sure the local storage folder exists and loads the user into
''' objLoginUserProperty, retrying on connection time-outs and reporting other failures in message
''' boxes. When the worker finishes, the completed handler reads that shared field and applies a
''' chain of checks: a non-empty user ID, the exact short date pattern M/d/yyyy, a matching version
''' string, a registered public IP, and finally the user's abbreviation and client name. RenlaNia is
''' shown and this form hidden only when every check passes, and the OK button is enabled only while
''' both fields are filled and no worker is running.
''' </summary>
Public Class PELVIRIALogin

    ''' <summary>
    ''' Written by the background worker and read by the completed handler. It stays Nothing when
    ''' loading throws, and a loaded object with an empty UserID is treated as a wrong password.
    ''' </summary>
    Friend objLoginUserProperty As ServiceDesk.UserProperties

    Private Sub OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        ' Clearing the result first keeps the completed handler from acting on a user loaded by an
        ' earlier attempt.
        objLoginUserProperty = Nothing
        pbLoad.Visible = True
        Me.Cursor = Cursors.WaitCursor
        ' DoWork reads the username as e.Argument(0) and the password as e.Argument(1), so the
        ' array order must stay the same.
        bgWorker.RunWorkerAsync(New String() {txtUserName.Text, txtPassword.Text})
        ' The worker is already busy at this point, so the button is disabled until
        ' RunWorkerCompleted re-evaluates it.
        EnableDisableLoginBtn()
    End Sub

    Private Sub EnableDisableLoginBtn()
        ' This is called on load, on each text change, after a click and after the worker
        ' completes, so the button reflects both fields and the worker's busy flag.
        btnOK.Enabled = (txtUserName.Text <> "") And (txtPassword.Text <> "") And Not bgWorker.IsBusy
    End Sub

    Private Sub Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel.Click
        Me.Close()
    End Sub

    Private Sub PELVIRIALogin_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        EnableDisableLoginBtn()
    End Sub

    Private Sub txtUserName_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtUserName.TextChanged
        EnableDisableLoginBtn()
    End Sub

    Private Sub txtPassword_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPassword.TextChanged
        EnableDisableLoginBtn()
    End Sub

    Private Function ValidateMyIP() As Boolean
        Try
            Dim objHttp As Object, IPAddress As String
            ' The late-bound COM object sends a synchronous GET to the configured lookup address,
            ' and the response body is taken as this machine's IP.
            objHttp = CreateObject("MSXML2.ServerXmlHttp")
            objHttp.Open("GET", My.Settings.IPLookupLink, False)
            objHttp.Send()
            IPAddress = objHttp.responseText
            objHttp = Nothing

            Return New ServiceDesk.HelpDesk().CheckIPExists(IPAddress)
        Catch ex As Exception
            ' The Function has no Return after the handler, so any failure logs, shows the message
            ' and yields the Boolean default False, which the caller reports as a disallowed IP.
            LoggerService.LogException("LF002 - Error checking IP Address", ex)
            MessageBox.Show("Time out / Technical Error. Please try again." & Environment.NewLine & _
                       "If this problem persists, please contact System Admin.", _
                       "LF001 - Login button click", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Function

    Private Sub bgWorker_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles bgWorker.DoWork
        ' Each connection time-out raises this count. Counts 0 and 1 jump back to DOLOGIN, so at
        ' most three attempts are made before the time-out message appears.
        Dim RetryCount As Integer = 0
DOLOGIN:
        Try

            'Create start-up path directory for config, license, error log files and IP file
            If Not System.IO.Directory.Exists(My.Settings.LocalSystemFileStorePath) Then
                ' This runs again on every retry before LoadUser, so a path or permission failure
                ' is reported through the matching branches below.
                System.IO.Directory.CreateDirectory(My.Settings.LocalSystemFileStorePath)
            End If

            objLoginUserProperty = New ServiceDesk.HelpDesk().LoadUser(e.Argument(0), e.Argument(1))

        Catch ex As Exception
            ' Failures are classified by substring matches on the full exception text, which
            ' includes inner exceptions. The first branch that matches wins, so the order of these
            ' tests matters.
            If ex.ToString().Contains("Could not find a part of the path") Then
                MessageBox.Show("Could not find the path " _
                                    & My.Settings.LocalSystemFileStorePath & Environment.NewLine _
                                    & "Please install the application with another partition" & Environment.NewLine _
                                    & "If you have any doubts, please contact your admin", _
                                "LF001 - Login failed", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ElseIf ex.ToString().Contains("Access to the path") Then
                MessageBox.Show("Access to the path " _
                                & My.Settings.LocalSystemFileStorePath _
                                & " is restricted due to security/permissions" & Environment.NewLine _
                                & "Please give the correct permissions and try again, or install the application with another partition", _
                                "LF001 - Login failed", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ElseIf ex.ToString().Contains("UDB011 - User name does not exist") Then
                LoggerService.LogMessage("LF001 - Login failed", "LF001 - Username does not exist", False)
                MessageBox.Show("Username " + e.Argument(0) + " does not exist", "LF001 - Login failed", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ElseIf ex.ToString().Contains("UDB011 - This user has been disabled. Please contact Admin") Then
                LoggerService.LogMessage("LF001 - Login failed", "LF001 - This user has been disabled. Please contact Admin", False)
                MessageBox.Show("Username " + e.Argument(0) + " has been disabled" + Environment.NewLine _
                                + "Please contact the Service Desk Admin", "LF001 - Login failed", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ElseIf ex.ToString().Contains("Unable to connect to the remote server") And _
                   ex.ToString().Contains("the connected party did not properly respond after a period of time") Then
                LoggerService.LogMessage("LF001 - Connection Timed Out", "LF001 - Connection Timed Out", True)
                ' This branch is reached only when both connection phrases appear. With RetryCount
                ' at 2, the third time-out falls through to the message instead of jumping back.
                If RetryCount < 2 Then
                    RetryCount = RetryCount + 1
                    GoTo DOLOGIN
                Else
                    MessageBox.Show("Time out / Technical Error. Please try again." & Environment.NewLine & _
                               "If this problem persists, please contact System Admin.", _
                               "LF001 - Login button click", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If
            Else
                LoggerService.LogException("LF001 - Login button click", ex)
                MessageBox.Show("Time out / Technical Error. Please try again." & Environment.NewLine & _
                           "If this problem persists, please contact System Admin.", _
                           "LF001 - Login button click", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try
    End Sub

    Private Sub bgWorker_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgWorker.RunWorkerCompleted
        Try
            pbLoad.Visible = False
            Me.Cursor = Cursors.Default
            EnableDisableLoginBtn()
            ' Nothing here means the worker failed and has already shown its own message, so
            ' nothing more is shown.
            If Not (objLoginUserProperty Is Nothing) Then
                If objLoginUserProperty.UserID <> "" Then
                    'Set date format as M/d/yyyy
                    Dim UserDateFormat As String = System.Globalization.CultureInfo.CurrentCulture.DateTimeFormat.ShortDatePattern
                    ' Only this exact pattern proceeds. For example, a culture with dd/MM/yyyy
                    ' gets the message below, which quotes that pattern.
                    If UserDateFormat = "M/d/yyyy" Then
                        Dim objHelpDesk As ServiceDesk.HelpDesk = New ServiceDesk.HelpDesk
                        Dim ApplicationVersionNo As String = objHelpDesk.GetVersion()
                        ' A version string that differs from this fixed value stops the login and
                        ' only offers the download link from settings. The IP and user checks run
                        ' only when the versions match.
                        If ApplicationVersionNo <> "V1.0.3" Then
                            Dim NewVersionResult As DialogResult = MessageBox.Show("A new version of the PELVIRIA Application is available at " & Environment.NewLine &
                            "http://support.example/Servicedesk/Downloads/" & Environment.NewLine & "Do you want to download now?", "New Version - Service Desk", MessageBoxButtons.YesNo, MessageBoxIcon.Information)
                            If NewVersionResult = Windows.Forms.DialogResult.Yes Then
                                Process.Start(My.Settings.DownloadLink)
                            End If
                        Else
                            'Check IP and proceed to login/else error msg
                            If ValidateMyIP() Then
                                ' Even with a registered IP, access needs the abbreviation CL and
                                ' a client name that contains TAJ in any letter case, because
                                ' ToUpper is applied first.
                                If (objLoginUserProperty.UserAbbr = "CL" And objLoginUserProperty.ClientName.ToUpper.Contains("TAJ")) Then
                                    RenlaNia.Show()
                                    Me.Hide()
                                Else
                                    MessageBox.Show("Dear User," & Environment.NewLine &
                                                     "You are not allowed to use this application." & Environment.NewLine &
                                                     "For further details, please contact the administrator")
                                End If
                            Else
                                MessageBox.Show("Dear User," & Environment.NewLine &
                                                    "This IP is not allowed." & Environment.NewLine &
                                                    "Please try from the designated IPs only." & Environment.NewLine &
                                                    "For further details, please contact the administrator")
                            End If
                        End If
                    Else
                        MessageBox.Show("Dear User," & Environment.NewLine &
                                                     "The Date and Time Properties should be set to - 'M/d/yyyy'." & Environment.NewLine &
                                                     "The format in your system is:" & UserDateFormat & Environment.NewLine &
                                                     "Please contact the admin for more details")
                    End If
                Else
                    ' The name shown comes from the text box as it is now, not from the argument
                    ' that was sent to the worker.
                    MessageBox.Show("The password you have entered for User: " + txtUserName.Text & " is wrong" & Environment.NewLine &
                                    "Please try again", "LF001 - Login failed", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Me.BringToFront()
                    Me.Refresh()
                End If
            End If
        Catch ex As Exception
            ' Exceptions from any later check, such as GetVersion or a null ClientName, are logged
            ' and reported here. This form then stays open with the button already re-evaluated.
            LoggerService.LogException("LF001 - Login button click", ex)
            MessageBox.Show("Time out / Technical Error. Please try again." & Environment.NewLine & _
                       "If this problem persists, please contact System Admin.", _
                       "LF001 - Login button click", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
End Class
