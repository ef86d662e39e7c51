' Opens the configured report page in a hidden browser and waits in five-second rounds until the
' page stops loading. It then signs in on the page by filling its login fields from PELVIRIALogin
' and clicking its login button. A background worker does the waiting, so the form stays
' responsive while the progress indicator shows.
Imports System
Public Class Report
    Private Sub Report_FormClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.FormClosed
        ' Stops any page load that is still running when the form is closed.
        WebBrowser1.Stop()
        WebBrowser1.Hide()
    End Sub


#Region "Login Process"
    Private Sub Report_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        WebBrowser1.Url = New Uri(My.Settings.ReportLink)
        WebBrowser1.Hide()
        pbLoad.Visible = True
        Me.Cursor = Cursors.WaitCursor
        bgWorker.RunWorkerAsync("DEMO.USER")

    End Sub
    Private Sub btnLogin_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnLogin.Click
        Try
            Me.WindowState = FormWindowState.Maximized
            Me.btnLogin.Hide()
            Me.WebBrowser1.Show()
            ' The element ids must match the page's login form. Any exception here, such as one
            ' caused by a missing element, is caught and nothing further happens.
            WebBrowser1.Document.GetElementById("txtLoginID").InnerText = PELVIRIALogin.objLoginUserProperty.UserName
            WebBrowser1.Document.GetElementById("txtPassword").InnerText = PELVIRIALogin.txtPassword.Text
            WebBrowser1.Document.GetElementById("btnLogin").InvokeMember("click")
        Catch ex As Exception

        End Try

    End Sub

    Private Sub bgWorker_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles bgWorker.DoWork
        ' Waits five seconds; RunWorkerCompleted waits again while the page is still loading.
        System.Threading.Thread.Sleep(5000)
    End Sub
    Private Sub bgWorker_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgWorker.RunWorkerCompleted
        ' Restarting here is allowed because the worker is no longer busy once this event fires.
        ' The IsDisposed check keeps a closed form from starting another round.
        If Not IsDisposed AndAlso WebBrowser1.ReadyState = WebBrowserReadyState.Loading Then
            bgWorker.RunWorkerAsync("DEMO.USER")
            Exit Sub
        End If
        Me.Cursor = Cursors.Default
        pbLoad.Visible = False
        btnLogin_Click(sender, e)

    End Sub


#End Region

   
End Class
