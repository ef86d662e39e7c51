' Wraps the help desk SOAP web service's incident attachment, incident action and incident summary
' operations so callers can use them like local methods, either blocking or asynchronously. Each
' operation follows one pattern: a blocking method hands its arguments to the base class's Invoke
' and casts the first returned value, and a pair of Async overloads start the same call through
' InvokeAsync. When an Async call finishes, a private callback turns the base class's
' InvokeCompletedEventArgs into the operation's own Completed event. The completion delegates are
' kept in fields and created on the first Async call of each operation, then reused by all later
' calls on the same proxy instance.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ServiceDesk
    
    Partial Public Class HelpDesk
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AddIncidentAttachments", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddIncidentAttachments(ByVal objIncidentAttachmentProperty As AttachmentProperties) As String
            ' Invoke finds this method by the name in the string and uses its SoapDocumentMethod
            ' attribute to build the request: the action URI goes in the SOAPAction header, and
            ' with Literal and Wrapped the arguments are serialized as child elements of one
            ' element named after the operation. The Object array must list the arguments in the
            ' same order as the method's parameters. A SOAP fault from the server surfaces here as
            ' a thrown SoapException, so nothing is returned in that case.
            Dim results() As Object = Me.Invoke("AddIncidentAttachments", New Object() {objIncidentAttachmentProperty})
            ' Invoke returns one slot per return or out value, and this operation has only a
            ' return value, so slot 0 holds the server's reply. With Option Strict Off the late
            ' cast is allowed, and a Nothing reply passes through as a Nothing string.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub AddIncidentAttachmentsAsync(ByVal objIncidentAttachmentProperty As AttachmentProperties)
            ' Passing Nothing as the user state starts the call with no caller token. A caller
            ' that wants to match the Completed event to this request, or cancel it with
            ' CancelAsync, needs the two-argument overload.
            Me.AddIncidentAttachmentsAsync(objIncidentAttachmentProperty, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AddIncidentAttachmentsAsync(ByVal objIncidentAttachmentProperty As AttachmentProperties, ByVal userState As Object)
            ' The callback delegate is created on the first Async call only and then reused for
            ' every later call. All calls to this operation on one proxy share the same field.
            If (Me.AddIncidentAttachmentsOperationCompleted Is Nothing) Then
                Me.AddIncidentAttachmentsOperationCompleted = AddressOf Me.OnAddIncidentAttachmentsOperationCompleted
            End If
            ' InvokeAsync returns at once, and the reply arrives later through the delegate. The
            ' base class posts that callback through the async operation it creates for the call,
            ' so in a UI program the Completed event is raised on the thread that started the
            ' call. userState is the token that lets the base class and the caller tell
            ' overlapping calls apart.
            Me.InvokeAsync("AddIncidentAttachments", New Object() {objIncidentAttachmentProperty}, Me.AddIncidentAttachmentsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once per finished AddIncidentAttachments async call, whether it succeeded, failed
        ''' or was cancelled. arg is the InvokeCompletedEventArgs built by the base class.
        ''' </summary>
        Private Sub OnAddIncidentAttachmentsOperationCompleted(ByVal arg As Object)
            ' The event's hidden backing field is Nothing while no handler is attached. In that
            ' case the reply, including any error, is dropped without notice, so a handler must be
            ' attached before the call completes.
            If (Not (Me.AddIncidentAttachmentsCompletedEvent) Is Nothing) Then
                ' The cast holds because InvokeAsync always completes with
                ' InvokeCompletedEventArgs.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results carries the same slots as the blocking Invoke. Error, Cancelled and
                ' UserState are forwarded unchanged, so a failed call still raises the event and
                ' handlers must check Error before reading any result.
                RaiseEvent AddIncidentAttachmentsCompleted(Me, New AddIncidentAttachmentsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateIncidentAttachment", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub UpdateIncidentAttachment(ByVal IncidentAttachmentID As String, ByVal FileName As String)
            ' The operation has no return value, so the array Invoke returns is ignored. Success
            ' is shown only by the absence of an exception.
            Me.Invoke("UpdateIncidentAttachment", New Object() {IncidentAttachmentID, FileName})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UpdateIncidentAttachmentAsync(ByVal IncidentAttachmentID As String, ByVal FileName As String)
            ' Same as the other single-call overloads: the call carries no user state, so
            ' overlapping calls cannot be told apart in the event.
            Me.UpdateIncidentAttachmentAsync(IncidentAttachmentID, FileName, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UpdateIncidentAttachmentAsync(ByVal IncidentAttachmentID As String, ByVal FileName As String, ByVal userState As Object)
            ' Created once, like the other completion delegates, and shared by all
            ' UpdateIncidentAttachment calls on this proxy.
            If (Me.UpdateIncidentAttachmentOperationCompleted Is Nothing) Then
                Me.UpdateIncidentAttachmentOperationCompleted = AddressOf Me.OnUpdateIncidentAttachmentOperationCompleted
            End If
            ' Both string arguments go in parameter order: attachment ID first, then file name.
            ' Swapping them would still compile, because both are strings.
            Me.InvokeAsync("UpdateIncidentAttachment", New Object() {IncidentAttachmentID, FileName}, Me.UpdateIncidentAttachmentOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for UpdateIncidentAttachment. It differs from the value-returning
        ''' operations only in the kind of event arguments it builds.
        ''' </summary>
        Private Sub OnUpdateIncidentAttachmentOperationCompleted(ByVal arg As Object)
            If (Not (Me.UpdateIncidentAttachmentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The operation returns nothing, so the plain AsyncCompletedEventArgs is used and
                ' only Error, Cancelled and UserState reach the handler. Invoke's Results are not
                ' passed on.
                RaiseEvent UpdateIncidentAttachmentCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LoadIncidentAttachments", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LoadIncidentAttachments(ByVal IncidentID As String) As AttachmentProperties()
            ' Only the incident ID is sent. The server's reply is deserialized into an array of
            ' AttachmentProperties in slot 0.
            Dim results() As Object = Me.Invoke("LoadIncidentAttachments", New Object() {IncidentID})
            ' The cast passes Nothing through unchanged. If the reply holds no array, callers get
            ' Nothing rather than an empty array and must check before looping.
            Return CType(results(0),AttachmentProperties())
        End Function
        
        '''<remarks/>
        Public Overloads Sub LoadIncidentAttachmentsAsync(ByVal IncidentID As String)
            ' Starts LoadIncidentAttachments with no user state.
            Me.LoadIncidentAttachmentsAsync(IncidentID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub LoadIncidentAttachmentsAsync(ByVal IncidentID As String, ByVal userState As Object)
            ' Lazily set up, as for every operation, so the first async call pays for creating the
            ' delegate.
            If (Me.LoadIncidentAttachmentsOperationCompleted Is Nothing) Then
                Me.LoadIncidentAttachmentsOperationCompleted = AddressOf Me.OnLoadIncidentAttachmentsOperationCompleted
            End If
            ' The incident ID is the only element of the argument array, so the request body has
            ' exactly one child element.
            Me.InvokeAsync("LoadIncidentAttachments", New Object() {IncidentID}, Me.LoadIncidentAttachmentsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards the finished LoadIncidentAttachments call to its event when a handler is
        ''' attached.
        ''' </summary>
        Private Sub OnLoadIncidentAttachmentsOperationCompleted(ByVal arg As Object)
            If (Not (Me.LoadIncidentAttachmentsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is handed to the typed event arguments as is. Turning slot 0 into the
                ' attachment array is left to that class.
                RaiseEvent LoadIncidentAttachmentsCompleted(Me, New LoadIncidentAttachmentsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AddActionToIncident", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddActionToIncident(ByVal objIncidentActionProperties As ResponseProperties) As ResponseProperties
            ' The whole ResponseProperties object is serialized into the request, so every public
            ' member that XML serialization can see is sent.
            Dim results() As Object = Me.Invoke("AddActionToIncident", New Object() {objIncidentActionProperties})
            ' The returned ResponseProperties is built from the deserialized reply, not from the
            ' object passed in. Values the server fills in reach the caller only through this
            ' return value.
            Return CType(results(0),ResponseProperties)
        End Function
        
        '''<remarks/>
        Public Overloads Sub AddActionToIncidentAsync(ByVal objIncidentActionProperties As ResponseProperties)
            ' Starts AddActionToIncident with no user state.
            Me.AddActionToIncidentAsync(objIncidentActionProperties, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AddActionToIncidentAsync(ByVal objIncidentActionProperties As ResponseProperties, ByVal userState As Object)
            ' Completion delegate for AddActionToIncident, created on first use.
            If (Me.AddActionToIncidentOperationCompleted Is Nothing) Then
                Me.AddActionToIncidentOperationCompleted = AddressOf Me.OnAddActionToIncidentOperationCompleted
            End If
            ' Same argument shape as the blocking call. The object is serialized when the request
            ' is sent, so a caller should not modify it while the call is running.
            Me.InvokeAsync("AddActionToIncident", New Object() {objIncidentActionProperties}, Me.AddActionToIncidentOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises AddActionToIncidentCompleted with the reply once the async call ends.
        ''' </summary>
        Private Sub OnAddActionToIncidentOperationCompleted(ByVal arg As Object)
            If (Not (Me.AddActionToIncidentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled are forwarded next to Results, so a failed call reaches the
                ' handler instead of throwing on the caller's thread.
                RaiseEvent AddActionToIncidentCompleted(Me, New AddActionToIncidentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateIncidentAction", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub UpdateIncidentAction(ByVal ResponseID As String, ByVal FileName As String)
            ' Sends a response ID and a file name and expects no return value. Only a thrown
            ' exception signals failure.
            Me.Invoke("UpdateIncidentAction", New Object() {ResponseID, FileName})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UpdateIncidentActionAsync(ByVal ResponseID As String, ByVal FileName As String)
            ' Starts UpdateIncidentAction with no user state.
            Me.UpdateIncidentActionAsync(ResponseID, FileName, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UpdateIncidentActionAsync(ByVal ResponseID As String, ByVal FileName As String, ByVal userState As Object)
            ' Completion delegate for UpdateIncidentAction, created on first use.
            If (Me.UpdateIncidentActionOperationCompleted Is Nothing) Then
                Me.UpdateIncidentActionOperationCompleted = AddressOf Me.OnUpdateIncidentActionOperationCompleted
            End If
            ' The argument order must match UpdateIncidentAction's parameters: response ID, then
            ' file name.
            Me.InvokeAsync("UpdateIncidentAction", New Object() {ResponseID, FileName}, Me.UpdateIncidentActionOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for UpdateIncidentAction.
        ''' </summary>
        Private Sub OnUpdateIncidentActionOperationCompleted(ByVal arg As Object)
            If (Not (Me.UpdateIncidentActionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' No result to carry, so the plain AsyncCompletedEventArgs is used, as in the
                ' other operations without a return value.
                RaiseEvent UpdateIncidentActionCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AddIncidentActionAttachments", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddIncidentActionAttachments(ByVal objIncidentActionAttachmentProperty As ResponseAttachmentProperties) As String
            ' The attachment object is serialized whole into the request.
            Dim results() As Object = Me.Invoke("AddIncidentActionAttachments", New Object() {objIncidentActionAttachmentProperty})
            ' Slot 0 holds the string the server returns. A Nothing reply comes back as Nothing.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub AddIncidentActionAttachmentsAsync(ByVal objIncidentActionAttachmentProperty As ResponseAttachmentProperties)
            ' Starts AddIncidentActionAttachments with no user state.
            Me.AddIncidentActionAttachmentsAsync(objIncidentActionAttachmentProperty, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AddIncidentActionAttachmentsAsync(ByVal objIncidentActionAttachmentProperty As ResponseAttachmentProperties, ByVal userState As Object)
            ' Completion delegate for AddIncidentActionAttachments, created on first use.
            If (Me.AddIncidentActionAttachmentsOperationCompleted Is Nothing) Then
                Me.AddIncidentActionAttachmentsOperationCompleted = AddressOf Me.OnAddIncidentActionAttachmentsOperationCompleted
            End If
            ' Starts the call and returns before the server answers.
            Me.InvokeAsync("AddIncidentActionAttachments", New Object() {objIncidentActionAttachmentProperty}, Me.AddIncidentActionAttachmentsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards the finished call's reply to AddIncidentActionAttachmentsCompleted.
        ''' </summary>
        Private Sub OnAddIncidentActionAttachmentsOperationCompleted(ByVal arg As Object)
            If (Not (Me.AddIncidentActionAttachmentsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The string result stays inside Results until the typed event arguments read it.
                RaiseEvent AddIncidentActionAttachmentsCompleted(Me, New AddIncidentActionAttachmentsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateIncidentActionAttachment", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub UpdateIncidentActionAttachment(ByVal IncidentActionAttachmentID As String, ByVal FileName As String)
            ' Sends the attachment ID and file name. No return value is read.
            Me.Invoke("UpdateIncidentActionAttachment", New Object() {IncidentActionAttachmentID, FileName})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UpdateIncidentActionAttachmentAsync(ByVal IncidentActionAttachmentID As String, ByVal FileName As String)
            ' Starts UpdateIncidentActionAttachment with no user state.
            Me.UpdateIncidentActionAttachmentAsync(IncidentActionAttachmentID, FileName, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UpdateIncidentActionAttachmentAsync(ByVal IncidentActionAttachmentID As String, ByVal FileName As String, ByVal userState As Object)
            ' Completion delegate for UpdateIncidentActionAttachment, created on first use.
            If (Me.UpdateIncidentActionAttachmentOperationCompleted Is Nothing) Then
                Me.UpdateIncidentActionAttachmentOperationCompleted = AddressOf Me.OnUpdateIncidentActionAttachmentOperationCompleted
            End If
            ' Argument order: attachment ID, then file name.
            Me.InvokeAsync("UpdateIncidentActionAttachment", New Object() {IncidentActionAttachmentID, FileName}, Me.UpdateIncidentActionAttachmentOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for UpdateIncidentActionAttachment.
        ''' </summary>
        Private Sub OnUpdateIncidentActionAttachmentOperationCompleted(ByVal arg As Object)
            If (Not (Me.UpdateIncidentActionAttachmentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The plain AsyncCompletedEventArgs is used because there is no result.
                RaiseEvent UpdateIncidentActionAttachmentCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LoadIncidentActions", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LoadIncidentActions(ByVal IncidentID As String) As ResponseProperties()
            ' Fetches the actions recorded for one incident, keyed only by incident ID.
            Dim results() As Object = Me.Invoke("LoadIncidentActions", New Object() {IncidentID})
            ' The cast passes a Nothing reply through, so callers may receive Nothing instead of
            ' an empty array.
            Return CType(results(0),ResponseProperties())
        End Function
        
        '''<remarks/>
        Public Overloads Sub LoadIncidentActionsAsync(ByVal IncidentID As String)
            ' Starts LoadIncidentActions with no user state.
            Me.LoadIncidentActionsAsync(IncidentID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub LoadIncidentActionsAsync(ByVal IncidentID As String, ByVal userState As Object)
            ' Completion delegate for LoadIncidentActions, created on first use.
            If (Me.LoadIncidentActionsOperationCompleted Is Nothing) Then
                Me.LoadIncidentActionsOperationCompleted = AddressOf Me.OnLoadIncidentActionsOperationCompleted
            End If
            ' Starts the fetch of actions for one incident.
            Me.InvokeAsync("LoadIncidentActions", New Object() {IncidentID}, Me.LoadIncidentActionsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards the finished LoadIncidentActions call to its event.
        ''' </summary>
        Private Sub OnLoadIncidentActionsOperationCompleted(ByVal arg As Object)
            If (Not (Me.LoadIncidentActionsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The action array stays in Results until the typed event arguments read it.
                RaiseEvent LoadIncidentActionsCompleted(Me, New LoadIncidentActionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LoadIncidentActionAttachments", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LoadIncidentActionAttachments(ByVal IncidentActionID As String) As ResponseAttachmentProperties()
            ' Keyed by an incident action ID, not an incident ID, so the caller must pass the ID
            ' of an action.
            Dim results() As Object = Me.Invoke("LoadIncidentActionAttachments", New Object() {IncidentActionID})
            ' Same Nothing pass-through as the other array-returning loads.
            Return CType(results(0),ResponseAttachmentProperties())
        End Function
        
        '''<remarks/>
        Public Overloads Sub LoadIncidentActionAttachmentsAsync(ByVal IncidentActionID As String)
            ' Starts LoadIncidentActionAttachments with no user state.
            Me.LoadIncidentActionAttachmentsAsync(IncidentActionID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub LoadIncidentActionAttachmentsAsync(ByVal IncidentActionID As String, ByVal userState As Object)
            ' Completion delegate for LoadIncidentActionAttachments, created on first use.
            If (Me.LoadIncidentActionAttachmentsOperationCompleted Is Nothing) Then
                Me.LoadIncidentActionAttachmentsOperationCompleted = AddressOf Me.OnLoadIncidentActionAttachmentsOperationCompleted
            End If
            ' Starts the fetch of attachments for one incident action.
            Me.InvokeAsync("LoadIncidentActionAttachments", New Object() {IncidentActionID}, Me.LoadIncidentActionAttachmentsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards the finished LoadIncidentActionAttachments call to its event.
        ''' </summary>
        Private Sub OnLoadIncidentActionAttachmentsOperationCompleted(ByVal arg As Object)
            If (Not (Me.LoadIncidentActionAttachmentsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results go to the typed event arguments unchanged.
                RaiseEvent LoadIncidentActionAttachmentsCompleted(Me, New LoadIncidentActionAttachmentsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AddNewIncidentIntoSummary", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddNewIncidentIntoSummary(ByVal objIncidentReportSummaryProperty As IncidentReportSummaryProperties) As Boolean
            ' Sends a whole IncidentReportSummaryProperties object. The server's Boolean reply
            ' comes back in slot 0.
            Dim results() As Object = Me.Invoke("AddNewIncidentIntoSummary", New Object() {objIncidentReportSummaryProperty})
            ' Converting from Object under Option Strict Off turns a Nothing slot into False. A
            ' missing reply therefore looks the same as a reported failure.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub AddNewIncidentIntoSummaryAsync(ByVal objIncidentReportSummaryProperty As IncidentReportSummaryProperties)
            ' Starts AddNewIncidentIntoSummary with no user state.
            Me.AddNewIncidentIntoSummaryAsync(objIncidentReportSummaryProperty, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AddNewIncidentIntoSummaryAsync(ByVal objIncidentReportSummaryProperty As IncidentReportSummaryProperties, ByVal userState As Object)
            ' Completion delegate for AddNewIncidentIntoSummary, created on first use.
            If (Me.AddNewIncidentIntoSummaryOperationCompleted Is Nothing) Then
                Me.AddNewIncidentIntoSummaryOperationCompleted = AddressOf Me.OnAddNewIncidentIntoSummaryOperationCompleted
            End If
            ' Starts the summary insert and returns before the server answers.
            Me.InvokeAsync("AddNewIncidentIntoSummary", New Object() {objIncidentReportSummaryProperty}, Me.AddNewIncidentIntoSummaryOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards the finished AddNewIncidentIntoSummary call to its event.
        ''' </summary>
        Private Sub OnAddNewIncidentIntoSummaryOperationCompleted(ByVal arg As Object)
            If (Not (Me.AddNewIncidentIntoSummaryCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Boolean stays in Results until the typed event arguments read it.
                RaiseEvent AddNewIncidentIntoSummaryCompleted(Me, New AddNewIncidentIntoSummaryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LoadIncidentsFromSummary", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LoadIncidentsFromSummary(ByVal ClientID As Integer, ByVal RegionID As Integer, ByVal SupportUserID As Integer, ByVal IsFilled As Boolean, ByVal ClosedTickets As Boolean) As IncidentReportSummaryProperties()
            ' The three integers and two Booleans are boxed into the array in parameter order.
            ' Because several share a type, swapping two IDs or the two flags would compile but
            ' send the wrong filter.
            Dim results() As Object = Me.Invoke("LoadIncidentsFromSummary", New Object() {ClientID, RegionID, SupportUserID, IsFilled, ClosedTickets})
            ' Slot 0 holds the deserialized summary array, or Nothing if the reply has none.
            Return CType(results(0),IncidentReportSummaryProperties())
        End Function
        
        '''<remarks/>
        Public Overloads Sub LoadIncidentsFromSummaryAsync(ByVal ClientID As Integer, ByVal RegionID As Integer, ByVal SupportUserID As Integer, ByVal IsFilled As Boolean, ByVal ClosedTickets As Boolean)
            ' Starts LoadIncidentsFromSummary with no user state.
            Me.LoadIncidentsFromSummaryAsync(ClientID, RegionID, SupportUserID, IsFilled, ClosedTickets, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub LoadIncidentsFromSummaryAsync(ByVal ClientID As Integer, ByVal RegionID As Integer, ByVal SupportUserID As Integer, ByVal IsFilled As Boolean, ByVal ClosedTickets As Boolean, ByVal userState As Object)
            ' Completion delegate for LoadIncidentsFromSummary, created on first use.
            If (Me.LoadIncidentsFromSummaryOperationCompleted Is Nothing) Then
                Me.LoadIncidentsFromSummaryOperationCompleted = AddressOf Me.OnLoadIncidentsFromSummaryOperationCompleted
            End If
            ' Same five values in the same order as the blocking call.
            Me.InvokeAsync("LoadIncidentsFromSummary", New Object() {ClientID, RegionID, SupportUserID, IsFilled, ClosedTickets}, Me.LoadIncidentsFromSummaryOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards the finished LoadIncidentsFromSummary call to its event.
        ''' </summary>
        Private Sub OnLoadIncidentsFromSummaryOperationCompleted(ByVal arg As Object)
            If (Not (Me.LoadIncidentsFromSummaryCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error, Cancelled and UserState travel with Results, as in every completion
                ' callback here.
                RaiseEvent LoadIncidentsFromSummaryCompleted(Me, New LoadIncidentsFromSummaryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateIncidentIntoSummary", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UpdateIncidentIntoSummary(ByVal objIncidentReportSummaryProperty As IncidentReportSummaryProperties) As Boolean
            ' Sends the whole summary object. Boolean reply, with a Nothing slot converting to
            ' False.
            Dim results() As Object = Me.Invoke("UpdateIncidentIntoSummary", New Object() {objIncidentReportSummaryProperty})
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub UpdateIncidentIntoSummaryAsync(ByVal objIncidentReportSummaryProperty As IncidentReportSummaryProperties)
            ' Starts UpdateIncidentIntoSummary with no user state.
            Me.UpdateIncidentIntoSummaryAsync(objIncidentReportSummaryProperty, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UpdateIncidentIntoSummaryAsync(ByVal objIncidentReportSummaryProperty As IncidentReportSummaryProperties, ByVal userState As Object)
            ' Completion delegate for UpdateIncidentIntoSummary, created on first use.
            If (Me.UpdateIncidentIntoSummaryOperationCompleted Is Nothing) Then
                Me.UpdateIncidentIntoSummaryOperationCompleted = AddressOf Me.OnUpdateIncidentIntoSummaryOperationCompleted
            End If
            ' Starts the summary update asynchronously.
            Me.InvokeAsync("UpdateIncidentIntoSummary", New Object() {objIncidentReportSummaryProperty}, Me.UpdateIncidentIntoSummaryOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards the finished UpdateIncidentIntoSummary call to its event.
        ''' </summary>
        Private Sub OnUpdateIncidentIntoSummaryOperationCompleted(ByVal arg As Object)
            If (Not (Me.UpdateIncidentIntoSummaryCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed event arguments receive the Boolean inside Results.
                RaiseEvent UpdateIncidentIntoSummaryCompleted(Me, New UpdateIncidentIntoSummaryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateImpactInIncidentSummary", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UpdateImpactInIncidentSummary(ByVal IncidentID As String, ByVal Impact As String) As Boolean
            ' Sends only the incident ID and the new impact text, not the whole summary object.
            Dim results() As Object = Me.Invoke("UpdateImpactInIncidentSummary", New Object() {IncidentID, Impact})
            ' Same Boolean conversion: a Nothing slot reads as False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub UpdateImpactInIncidentSummaryAsync(ByVal IncidentID As String, ByVal Impact As String)
            ' Starts UpdateImpactInIncidentSummary with no user state.
            Me.UpdateImpactInIncidentSummaryAsync(IncidentID, Impact, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UpdateImpactInIncidentSummaryAsync(ByVal IncidentID As String, ByVal Impact As String, ByVal userState As Object)
            ' Completion delegate for UpdateImpactInIncidentSummary, created on first use.
            If (Me.UpdateImpactInIncidentSummaryOperationCompleted Is Nothing) Then
                Me.UpdateImpactInIncidentSummaryOperationCompleted = AddressOf Me.OnUpdateImpactInIncidentSummaryOperationCompleted
            End If
            ' Argument order: incident ID, then impact.
            Me.InvokeAsync("UpdateImpactInIncidentSummary", New Object() {IncidentID, Impact}, Me.UpdateImpactInIncidentSummaryOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards the finished UpdateImpactInIncidentSummary call to its event.
        ''' </summary>
        Private Sub OnUpdateImpactInIncidentSummaryOperationCompleted(ByVal arg As Object)
            If (Not (Me.UpdateImpactInIncidentSummaryCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState go to the typed event arguments
                ' unchanged.
                RaiseEvent UpdateImpactInIncidentSummaryCompleted(Me, New UpdateImpactInIncidentSummaryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CloseIncident", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub CloseIncident(ByVal IncidentID As String, ByVal ClosedByUserID As String, ByVal ClosedBy As String)
            ' All three values are strings, so their order (incident ID, closing user's ID,
            ' closing name) is not checked by the compiler. No value comes back, so only an
            ' exception signals failure.
            Me.Invoke("CloseIncident", New Object() {IncidentID, ClosedByUserID, ClosedBy})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CloseIncidentAsync(ByVal IncidentID As String, ByVal ClosedByUserID As String, ByVal ClosedBy As String)
            ' Delegates to the overload that also takes a user state, passing Nothing.
            Me.CloseIncidentAsync(IncidentID, ClosedByUserID, ClosedBy, Nothing)
        End Sub
        
    End Class
    
End Namespace
