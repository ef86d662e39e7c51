' Appends timestamped lines to per-day log files in the Log subfolder of the configured local
' storage path. LogException turns an exception into a multi-line text block from its stack trace
' and passes it to LogMessage with logging forced on, so both paths write to the same files. Write
' errors are not rethrown; the user sees a message box instead.
Imports Microsoft.VisualBasic
Imports System
Imports System.IO

Public Class LoggerService 'class to create all System Logs

    ''' <summary>
    ''' Nothing is written when doLogging is False. The file name joins the day, month and year
    ''' without leading zeros with the identifier, so identifier "A/B" on day 5 of month 3 gives
    ''' "5-3-&lt;year&gt;_A-B.log".
    ''' </summary>
    Public Shared Sub LogMessage(ByVal identifier As String, ByVal strwrite As String, ByVal doLogging As Boolean)
        '\\this sub is used to write the logs in the file
        Dim objStreamWriter As StreamWriter = Nothing
        Dim filename As String
        Dim secondfilename As String
        If doLogging = True Then
            filename = Now.Day & "-" & Now.Month & "-" & Now.Year
            secondfilename = filename & "_" & identifier
            Try
                If Not Directory.Exists(My.Settings.LocalSystemFileStorePath & "\Log") Then
                    Directory.CreateDirectory(My.Settings.LocalSystemFileStorePath & "\Log")
                End If
                secondfilename = secondfilename.Replace("/", "-")
                ' Append mode creates the file if it is missing and adds to its end, so every call
                ' on the same day with the same identifier goes to one file.
                Dim objFileStream As New FileStream(My.Settings.LocalSystemFileStorePath & "\Log\" & secondfilename & ".log", FileMode.Append, FileAccess.Write)
                objStreamWriter = New StreamWriter(objFileStream)
                objStreamWriter.WriteLine(Now & " -- " & strwrite)
                objStreamWriter.Close()
            Catch ex As Exception
                MessageBox.Show("Time out / Technical Error. Please try again." & Environment.NewLine & "If this problem persists, please contact System Admin.", "LS - Error trying to Log")
            Finally
                ' This close also runs when WriteLine throws, and closing a writer that is already
                ' closed again has no effect.
                If objStreamWriter IsNot Nothing Then
                    objStreamWriter.Close()
                End If
            End Try
        End If
    End Sub
    'This sub creates the exception which is used to store the method details where application is throwing error
    Public Shared Sub LogException(ByVal identifier As String, ByVal objException As Exception)
        Dim objStack As StackTrace = New StackTrace(objException, True)
        ' The last frame of the exception's trace supplies the file, method and line reported
        ' below.
        Dim objFrame As StackFrame = objStack.GetFrame(objStack.FrameCount - 1)
        ' Exceptions whose message mentions both a thread and an abort are not logged.
        If objException.Message.ToUpper.Contains("THREAD") And objException.Message.ToUpper.Contains("ABORT") Then
            Exit Sub
        End If
        Dim errorMessage As String = "Date and Time happened: " & DateTime.Now & ControlChars.CrLf & "Error Message: " & _
            objException.Message & ControlChars.CrLf & "File Name: " & objFrame.GetFileName & ControlChars.CrLf & _
            "Method Name: " & objFrame.GetMethod.Name & ControlChars.CrLf & "Line Number: " & _
            objFrame.GetFileLineNumber() & ControlChars.CrLf
        LogMessage(identifier, errorMessage, True)
    End Sub


End Class
