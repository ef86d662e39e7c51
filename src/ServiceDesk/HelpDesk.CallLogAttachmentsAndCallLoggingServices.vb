' Gives callers typed access to a remote help-desk SOAP service covering call-log attachments,
' escalation, filtered call-log lookup and the upkeep of call-logging services. Each remote
' operation appears three ways: a blocking method that hands its arguments to the inherited Invoke
' and casts the first returned value, two Async overloads that start InvokeAsync with an optional
' user state, and a private completion handler that turns the framework's InvokeCompletedEventArgs
' into that operation's Completed event. Each completion delegate sits in its own field, created
' on first asynchronous use and reused afterwards. Invoke and InvokeAsync locate an operation's
' metadata by the method-name string, so the string and argument array in each method must match
' the attributed blocking method exactly.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ServiceDesk
    
    Partial Public Class HelpDesk
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Runs on completion of an asynchronous response-attachment update; the operation returns
        ''' no value, so only the error, the cancelled flag and the user state are forwarded, in a
        ''' plain AsyncCompletedEventArgs.
        ''' </summary>
        Private Sub OnUpdateCallLogResponseAttachmentOperationCompleted(ByVal arg As Object)
            ' UpdateCallLogResponseAttachmentCompletedEvent is the hidden backing delegate Visual
            ' Basic creates for the event; when no handler is attached the outcome, including any
            ' error, is dropped without being raised anywhere.
            If (Not (Me.UpdateCallLogResponseAttachmentCompletedEvent) Is Nothing) Then
                ' InvokeAsync passes its callback an InvokeCompletedEventArgs typed as Object, so
                ' this cast recovers it; any other argument type would throw InvalidCastException
                ' here.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent UpdateCallLogResponseAttachmentCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Binds the method to its SOAP action; Literal use with Wrapped parameters means the
        ''' request body is one element named after the operation in the request namespace, holding
        ''' one child per parameter, written by XmlSerializer without SOAP encoding. Every operation
        ''' below carries the same attribute shape.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LoadCallLogAttachments", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LoadCallLogAttachments(ByVal CallLogID As String) As AttachmentProperties()
            ' Invoke blocks until the reply arrives, finds this method's SOAP metadata by the name
            ' string and serializes the array against the declared parameters; a SOAP fault is
            ' thrown to the caller as SoapException and a transport failure as WebException.
            Dim results() As Object = Me.Invoke("LoadCallLogAttachments", New Object() {CallLogID})
            ' The first element of the result array holds the return value; if the reply has no
            ' array element, XmlSerializer leaves it Nothing rather than an empty array, so
            ' callers should test for Nothing as well as zero length.
            Return CType(results(0),AttachmentProperties())
        End Function
        
        ''' <summary>
        ''' Starts the call with Nothing as user state, so a Completed handler cannot tell this call
        ''' apart from others started the same way.
        ''' </summary>
        Public Overloads Sub LoadCallLogAttachmentsAsync(ByVal CallLogID As String)
            Me.LoadCallLogAttachmentsAsync(CallLogID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Returns at once; the reply arrives later through
        ''' OnLoadCallLogAttachmentsOperationCompleted and the LoadCallLogAttachmentsCompleted
        ''' event.
        ''' </summary>
        Public Overloads Sub LoadCallLogAttachmentsAsync(ByVal CallLogID As String, ByVal userState As Object)
            ' The callback delegate is built only on first use and cached in its field, so every
            ' later call for this operation reuses the same SendOrPostCallback.
            If (Me.LoadCallLogAttachmentsOperationCompleted Is Nothing) Then
                Me.LoadCallLogAttachmentsOperationCompleted = AddressOf Me.OnLoadCallLogAttachmentsOperationCompleted
            End If
            ' InvokeAsync captures the caller's synchronization context, so in a UI or ASP.NET
            ' context the completion callback is posted back to it; userState is passed through
            ' untouched to the event arguments and is also what CancelAsync matches on.
            Me.InvokeAsync("LoadCallLogAttachments", New Object() {CallLogID}, Me.LoadCallLogAttachmentsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion path for attachment loading; unlike the void operations it forwards the
        ''' returned data as well as the status.
        ''' </summary>
        Private Sub OnLoadCallLogAttachmentsOperationCompleted(ByVal arg As Object)
            If (Not (Me.LoadCallLogAttachmentsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is passed so the typed event arguments can expose the attachment array;
                ' when Error is set or Cancelled is True the handler should not rely on Results.
                RaiseEvent LoadCallLogAttachmentsCompleted(Me, New LoadCallLogAttachmentsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same SOAP binding as LoadCallLogAttachments, but keyed by a response ID and returning
        ''' the attachment type used for responses.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LoadCallLogResponseAttachments", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LoadCallLogResponseAttachments(ByVal CallLogResponseID As String) As ResponseAttachmentProperties()
            ' The response ID is sent as a string; a fault or network failure is thrown to the
            ' caller just as for the other blocking calls.
            Dim results() As Object = Me.Invoke("LoadCallLogResponseAttachments", New Object() {CallLogResponseID})
            ' Cast of the first result; Nothing passes through unchanged when the reply holds no
            ' array.
            Return CType(results(0),ResponseAttachmentProperties())
        End Function
        
        ''' <summary>
        ''' Overload without user state; forwards Nothing so both overloads share one code path.
        ''' </summary>
        Public Overloads Sub LoadCallLogResponseAttachmentsAsync(ByVal CallLogResponseID As String)
            Me.LoadCallLogResponseAttachmentsAsync(CallLogResponseID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Must send the same name and argument order as the blocking
        ''' LoadCallLogResponseAttachments, because InvokeAsync resolves the operation by that
        ''' string.
        ''' </summary>
        Public Overloads Sub LoadCallLogResponseAttachmentsAsync(ByVal CallLogResponseID As String, ByVal userState As Object)
            If (Me.LoadCallLogResponseAttachmentsOperationCompleted Is Nothing) Then
                Me.LoadCallLogResponseAttachmentsOperationCompleted = AddressOf Me.OnLoadCallLogResponseAttachmentsOperationCompleted
            End If
            Me.InvokeAsync("LoadCallLogResponseAttachments", New Object() {CallLogResponseID}, Me.LoadCallLogResponseAttachmentsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises LoadCallLogResponseAttachmentsCompleted only when a handler is attached, packing
        ''' Results so the typed arguments can hand back the response attachments.
        ''' </summary>
        Private Sub OnLoadCallLogResponseAttachmentsOperationCompleted(ByVal arg As Object)
            If (Not (Me.LoadCallLogResponseAttachmentsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent LoadCallLogResponseAttachmentsCompleted(Me, New LoadCallLogResponseAttachmentsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Void operation: the service reply carries no value, so the blocking method has nothing
        ''' to return.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/EscalateCallLog", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub EscalateCallLog(ByVal objEscalation As EscalationProperties)
            ' The result array from Invoke is discarded; only a thrown SoapException or
            ' WebException tells the caller the escalation did not go through.
            Me.Invoke("EscalateCallLog", New Object() {objEscalation})
        End Sub
        
        ''' <summary>
        ''' Forwards with Nothing as user state.
        ''' </summary>
        Public Overloads Sub EscalateCallLogAsync(ByVal objEscalation As EscalationProperties)
            Me.EscalateCallLogAsync(objEscalation, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same lazy-delegate pattern as the other operations; the escalation object is serialized
        ''' at send time, so changes made to it before InvokeAsync runs are what the service sees.
        ''' </summary>
        Public Overloads Sub EscalateCallLogAsync(ByVal objEscalation As EscalationProperties, ByVal userState As Object)
            If (Me.EscalateCallLogOperationCompleted Is Nothing) Then
                Me.EscalateCallLogOperationCompleted = AddressOf Me.OnEscalateCallLogOperationCompleted
            End If
            Me.InvokeAsync("EscalateCallLog", New Object() {objEscalation}, Me.EscalateCallLogOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Because escalation returns nothing, completion carries only error, cancellation and user
        ''' state.
        ''' </summary>
        Private Sub OnEscalateCallLogOperationCompleted(ByVal arg As Object)
            If (Not (Me.EscalateCallLogCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent EscalateCallLogCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Filtered call-log search taking nine positional values: five integer IDs, two Boolean
        ''' switches and the logged-in user's client and region IDs.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LoadCallLogsByFilter", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LoadCallLogsByFilter(ByVal ClientID As Integer, ByVal RegionID As Integer, ByVal ServiceID As Integer, ByVal SupportCategoryID As Integer, ByVal CallLogID As Integer, ByVal AllCallLogs As Boolean, ByVal ClosedCallLogs As Boolean, ByVal LoginUserClientID As Integer, ByVal LoginUserRegionID As Integer) As CallLogProperties()
            ' The nine values must stay in the same order as the parameter list above, because
            ' serialization pairs array positions with declared parameters; swapping ClientID and
            ' RegionID, for example, would send each value under the other's element name with no
            ' error raised.
            Dim results() As Object = Me.Invoke("LoadCallLogsByFilter", New Object() {ClientID, RegionID, ServiceID, SupportCategoryID, CallLogID, AllCallLogs, ClosedCallLogs, LoginUserClientID, LoginUserRegionID})
            ' Returns the matching call logs; as with the other array results, an absent element
            ' leaves Nothing.
            Return CType(results(0),CallLogProperties())
        End Function
        
        ''' <summary>
        ''' Passes all nine filter values through unchanged and adds Nothing as user state.
        ''' </summary>
        Public Overloads Sub LoadCallLogsByFilterAsync(ByVal ClientID As Integer, ByVal RegionID As Integer, ByVal ServiceID As Integer, ByVal SupportCategoryID As Integer, ByVal CallLogID As Integer, ByVal AllCallLogs As Boolean, ByVal ClosedCallLogs As Boolean, ByVal LoginUserClientID As Integer, ByVal LoginUserRegionID As Integer)
            Me.LoadCallLogsByFilterAsync(ClientID, RegionID, ServiceID, SupportCategoryID, CallLogID, AllCallLogs, ClosedCallLogs, LoginUserClientID, LoginUserRegionID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Builds its own copy of the nine-value array, so any change to the blocking method's
        ''' parameters has to be repeated here or the asynchronous request will not match the
        ''' service contract.
        ''' </summary>
        Public Overloads Sub LoadCallLogsByFilterAsync(ByVal ClientID As Integer, ByVal RegionID As Integer, ByVal ServiceID As Integer, ByVal SupportCategoryID As Integer, ByVal CallLogID As Integer, ByVal AllCallLogs As Boolean, ByVal ClosedCallLogs As Boolean, ByVal LoginUserClientID As Integer, ByVal LoginUserRegionID As Integer, ByVal userState As Object)
            If (Me.LoadCallLogsByFilterOperationCompleted Is Nothing) Then
                Me.LoadCallLogsByFilterOperationCompleted = AddressOf Me.OnLoadCallLogsByFilterOperationCompleted
            End If
            Me.InvokeAsync("LoadCallLogsByFilter", New Object() {ClientID, RegionID, ServiceID, SupportCategoryID, CallLogID, AllCallLogs, ClosedCallLogs, LoginUserClientID, LoginUserRegionID}, Me.LoadCallLogsByFilterOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion path for the filtered search; forwards Results so the typed event arguments
        ''' can expose the call-log array.
        ''' </summary>
        Private Sub OnLoadCallLogsByFilterOperationCompleted(ByVal arg As Object)
            If (Not (Me.LoadCallLogsByFilterCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent LoadCallLogsByFilterCompleted(Me, New LoadCallLogsByFilterCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Void operation keyed by a call-log ID.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateCallLogUpdateTime", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub UpdateCallLogUpdateTime(ByVal CallLogID As String)
            ' CallLogID travels here as a String, whereas LoadCallLogsByFilter sends it as an
            ' Integer, so callers holding one form must convert before calling.
            Me.Invoke("UpdateCallLogUpdateTime", New Object() {CallLogID})
        End Sub
        
        Public Overloads Sub UpdateCallLogUpdateTimeAsync(ByVal CallLogID As String)
            Me.UpdateCallLogUpdateTimeAsync(CallLogID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazily creates and reuses the completion delegate, then starts the request without
        ''' waiting.
        ''' </summary>
        Public Overloads Sub UpdateCallLogUpdateTimeAsync(ByVal CallLogID As String, ByVal userState As Object)
            If (Me.UpdateCallLogUpdateTimeOperationCompleted Is Nothing) Then
                Me.UpdateCallLogUpdateTimeOperationCompleted = AddressOf Me.OnUpdateCallLogUpdateTimeOperationCompleted
            End If
            Me.InvokeAsync("UpdateCallLogUpdateTime", New Object() {CallLogID}, Me.UpdateCallLogUpdateTimeOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' No return value to pass on, so plain AsyncCompletedEventArgs is used.
        ''' </summary>
        Private Sub OnUpdateCallLogUpdateTimeOperationCompleted(ByVal arg As Object)
            If (Not (Me.UpdateCallLogUpdateTimeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent UpdateCallLogUpdateTimeCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Adds a call-logging service described by one serialized properties object and returns a
        ''' String from the service.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AddCallLoggingService", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddCallLoggingService(ByVal objCLServiceProperty As CallLoggingServiceProperties) As String
            ' The whole properties object becomes one child element of the wrapped request.
            Dim results() As Object = Me.Invoke("AddCallLoggingService", New Object() {objCLServiceProperty})
            ' CType on Nothing yields Nothing for a String, so a reply with no return element
            ' reaches the caller as Nothing.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub AddCallLoggingServiceAsync(ByVal objCLServiceProperty As CallLoggingServiceProperties)
            Me.AddCallLoggingServiceAsync(objCLServiceProperty, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the add without blocking; the returned string is delivered later through
        ''' AddCallLoggingServiceCompleted.
        ''' </summary>
        Public Overloads Sub AddCallLoggingServiceAsync(ByVal objCLServiceProperty As CallLoggingServiceProperties, ByVal userState As Object)
            If (Me.AddCallLoggingServiceOperationCompleted Is Nothing) Then
                Me.AddCallLoggingServiceOperationCompleted = AddressOf Me.OnAddCallLoggingServiceOperationCompleted
            End If
            Me.InvokeAsync("AddCallLoggingService", New Object() {objCLServiceProperty}, Me.AddCallLoggingServiceOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Passes Results on so the typed event arguments can expose the returned string.
        ''' </summary>
        Private Sub OnAddCallLoggingServiceOperationCompleted(ByVal arg As Object)
            If (Not (Me.AddCallLoggingServiceCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AddCallLoggingServiceCompleted(Me, New AddCallLoggingServiceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes the existing service code as a separate key in front of the properties object, and
        ''' returns a Boolean.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/EditCallLoggingService", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function EditCallLoggingService(ByVal CLServiceCodeAsKey As String, ByVal objCLServiceProperty As CallLoggingServiceProperties) As Boolean
            ' Key first, object second, matching the declared parameter order; reversing them
            ' would fail serialization or send each value under the wrong element.
            Dim results() As Object = Me.Invoke("EditCallLoggingService", New Object() {CLServiceCodeAsKey, objCLServiceProperty})
            ' In Visual Basic CType of Nothing to Boolean gives False, so a reply lacking a return
            ' element reads the same as a returned False.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub EditCallLoggingServiceAsync(ByVal CLServiceCodeAsKey As String, ByVal objCLServiceProperty As CallLoggingServiceProperties)
            Me.EditCallLoggingServiceAsync(CLServiceCodeAsKey, objCLServiceProperty, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same two-value array as the blocking method, plus the caller's user state.
        ''' </summary>
        Public Overloads Sub EditCallLoggingServiceAsync(ByVal CLServiceCodeAsKey As String, ByVal objCLServiceProperty As CallLoggingServiceProperties, ByVal userState As Object)
            If (Me.EditCallLoggingServiceOperationCompleted Is Nothing) Then
                Me.EditCallLoggingServiceOperationCompleted = AddressOf Me.OnEditCallLoggingServiceOperationCompleted
            End If
            Me.InvokeAsync("EditCallLoggingService", New Object() {CLServiceCodeAsKey, objCLServiceProperty}, Me.EditCallLoggingServiceOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards Results so the handler can read the Boolean outcome.
        ''' </summary>
        Private Sub OnEditCallLoggingServiceOperationCompleted(ByVal arg As Object)
            If (Not (Me.EditCallLoggingServiceCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent EditCallLoggingServiceCompleted(Me, New EditCallLoggingServiceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Void operation that takes only the service code.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteCallLoggingService", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub DeleteCallLoggingService(ByVal CLServiceCode As String)
            ' No result is read; failure shows only as a thrown exception.
            Me.Invoke("DeleteCallLoggingService", New Object() {CLServiceCode})
        End Sub
        
        Public Overloads Sub DeleteCallLoggingServiceAsync(ByVal CLServiceCode As String)
            Me.DeleteCallLoggingServiceAsync(CLServiceCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the delete without blocking, reusing the cached completion delegate after first
        ''' use.
        ''' </summary>
        Public Overloads Sub DeleteCallLoggingServiceAsync(ByVal CLServiceCode As String, ByVal userState As Object)
            If (Me.DeleteCallLoggingServiceOperationCompleted Is Nothing) Then
                Me.DeleteCallLoggingServiceOperationCompleted = AddressOf Me.OnDeleteCallLoggingServiceOperationCompleted
            End If
            Me.InvokeAsync("DeleteCallLoggingService", New Object() {CLServiceCode}, Me.DeleteCallLoggingServiceOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion carries only error, cancellation and user state, as the operation returns
        ''' nothing.
        ''' </summary>
        Private Sub OnDeleteCallLoggingServiceOperationCompleted(ByVal arg As Object)
            If (Not (Me.DeleteCallLoggingServiceCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DeleteCallLoggingServiceCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends the service code and ActiveValue as two strings; the proxy does no checking of
        ''' ActiveValue's content, so any validation rests with the service.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ActivateDeactivateCallLoggingService", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub ActivateDeactivateCallLoggingService(ByVal CLServiceCode As String, ByVal ActiveValue As String)
            ' Argument order must match the declared parameters: code first, then ActiveValue.
            Me.Invoke("ActivateDeactivateCallLoggingService", New Object() {CLServiceCode, ActiveValue})
        End Sub
        
        Public Overloads Sub ActivateDeactivateCallLoggingServiceAsync(ByVal CLServiceCode As String, ByVal ActiveValue As String)
            Me.ActivateDeactivateCallLoggingServiceAsync(CLServiceCode, ActiveValue, Nothing)
        End Sub
        
        ''' <summary>
        ''' Asynchronous form of the same two-string request.
        ''' </summary>
        Public Overloads Sub ActivateDeactivateCallLoggingServiceAsync(ByVal CLServiceCode As String, ByVal ActiveValue As String, ByVal userState As Object)
            If (Me.ActivateDeactivateCallLoggingServiceOperationCompleted Is Nothing) Then
                Me.ActivateDeactivateCallLoggingServiceOperationCompleted = AddressOf Me.OnActivateDeactivateCallLoggingServiceOperationCompleted
            End If
            Me.InvokeAsync("ActivateDeactivateCallLoggingService", New Object() {CLServiceCode, ActiveValue}, Me.ActivateDeactivateCallLoggingServiceOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Plain AsyncCompletedEventArgs, since the operation has no result.
        ''' </summary>
        Private Sub OnActivateDeactivateCallLoggingServiceOperationCompleted(ByVal arg As Object)
            If (Not (Me.ActivateDeactivateCallLoggingServiceCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ActivateDeactivateCallLoggingServiceCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Boolean query keyed by service code.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/IsCallLoggingServiceUsed", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function IsCallLoggingServiceUsed(ByVal CLServiceCode As String) As Boolean
            ' Blocks until the service answers; faults and transport failures are thrown.
            Dim results() As Object = Me.Invoke("IsCallLoggingServiceUsed", New Object() {CLServiceCode})
            ' A missing return element converts to False here, the same value as an explicit
            ' False.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub IsCallLoggingServiceUsedAsync(ByVal CLServiceCode As String)
            Me.IsCallLoggingServiceUsedAsync(CLServiceCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the query and returns immediately; the Boolean arrives through
        ''' IsCallLoggingServiceUsedCompleted.
        ''' </summary>
        Public Overloads Sub IsCallLoggingServiceUsedAsync(ByVal CLServiceCode As String, ByVal userState As Object)
            If (Me.IsCallLoggingServiceUsedOperationCompleted Is Nothing) Then
                Me.IsCallLoggingServiceUsedOperationCompleted = AddressOf Me.OnIsCallLoggingServiceUsedOperationCompleted
            End If
            Me.InvokeAsync("IsCallLoggingServiceUsed", New Object() {CLServiceCode}, Me.IsCallLoggingServiceUsedOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards Results so the typed event arguments can expose the Boolean.
        ''' </summary>
        Private Sub OnIsCallLoggingServiceUsedOperationCompleted(ByVal arg As Object)
            If (Not (Me.IsCallLoggingServiceUsedCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent IsCallLoggingServiceUsedCompleted(Me, New IsCallLoggingServiceUsedCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Parameterless operation returning an array of service property objects.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LoadCallLoggingServiceNames", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LoadCallLoggingServiceNames() As CallLoggingServiceProperties()
            ' New Object(-1) {} is a zero-length array: the operation has no parameters, but
            ' Invoke still needs an array to serialize.
            Dim results() As Object = Me.Invoke("LoadCallLoggingServiceNames", New Object(-1) {})
            ' As with the other array results, an absent element leaves Nothing rather than an
            ' empty array.
            Return CType(results(0),CallLoggingServiceProperties())
        End Function
        
        Public Overloads Sub LoadCallLoggingServiceNamesAsync()
            ' Only one single-argument overload exists, so Nothing binds to the userState
            ' parameter.
            Me.LoadCallLoggingServiceNamesAsync(Nothing)
        End Sub
        
        ''' <summary>
        ''' Sends the same empty argument array asynchronously.
        ''' </summary>
        Public Overloads Sub LoadCallLoggingServiceNamesAsync(ByVal userState As Object)
            If (Me.LoadCallLoggingServiceNamesOperationCompleted Is Nothing) Then
                Me.LoadCallLoggingServiceNamesOperationCompleted = AddressOf Me.OnLoadCallLoggingServiceNamesOperationCompleted
            End If
            Me.InvokeAsync("LoadCallLoggingServiceNames", New Object(-1) {}, Me.LoadCallLoggingServiceNamesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards Results so the typed event arguments can expose the service array.
        ''' </summary>
        Private Sub OnLoadCallLoggingServiceNamesOperationCompleted(ByVal arg As Object)
            If (Not (Me.LoadCallLoggingServiceNamesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent LoadCallLoggingServiceNamesCompleted(Me, New LoadCallLoggingServiceNamesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Looks up one service name by ID, with a Boolean that goes to the service alongside the
        ''' ID.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LoadCallLoggingServiceName", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LoadCallLoggingServiceName(ByVal CLServiceID As String, ByVal OnlyActiveServices As Boolean) As String
            ' ID first, then the Boolean flag, matching the declared parameter order.
            Dim results() As Object = Me.Invoke("LoadCallLoggingServiceName", New Object() {CLServiceID, OnlyActiveServices})
            ' A reply with no return element reaches the caller as Nothing.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub LoadCallLoggingServiceNameAsync(ByVal CLServiceID As String, ByVal OnlyActiveServices As Boolean)
            Me.LoadCallLoggingServiceNameAsync(CLServiceID, OnlyActiveServices, Nothing)
        End Sub
        
        ''' <summary>
        ''' Two-value array mirrors the blocking method; the user state is kept separate and never
        ''' sent to the service.
        ''' </summary>
        Public Overloads Sub LoadCallLoggingServiceNameAsync(ByVal CLServiceID As String, ByVal OnlyActiveServices As Boolean, ByVal userState As Object)
            If (Me.LoadCallLoggingServiceNameOperationCompleted Is Nothing) Then
                Me.LoadCallLoggingServiceNameOperationCompleted = AddressOf Me.OnLoadCallLoggingServiceNameOperationCompleted
            End If
            Me.InvokeAsync("LoadCallLoggingServiceName", New Object() {CLServiceID, OnlyActiveServices}, Me.LoadCallLoggingServiceNameOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards Results so the handler can read the returned name.
        ''' </summary>
        Private Sub OnLoadCallLoggingServiceNameOperationCompleted(ByVal arg As Object)
            If (Not (Me.LoadCallLoggingServiceNameCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent LoadCallLoggingServiceNameCompleted(Me, New LoadCallLoggingServiceNameCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Boolean query on a service code.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallLoggingServiceCodeAlreadyExists", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CallLoggingServiceCodeAlreadyExists(ByVal CLServiceCode As String) As Boolean
            ' Blocks until answered; errors are thrown rather than returned.
            Dim results() As Object = Me.Invoke("CallLoggingServiceCodeAlreadyExists", New Object() {CLServiceCode})
            ' A missing return element converts to False, indistinguishable from an explicit
            ' False.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub CallLoggingServiceCodeAlreadyExistsAsync(ByVal CLServiceCode As String)
            Me.CallLoggingServiceCodeAlreadyExistsAsync(CLServiceCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the check without blocking; the answer comes back through
        ''' CallLoggingServiceCodeAlreadyExistsCompleted.
        ''' </summary>
        Public Overloads Sub CallLoggingServiceCodeAlreadyExistsAsync(ByVal CLServiceCode As String, ByVal userState As Object)
            If (Me.CallLoggingServiceCodeAlreadyExistsOperationCompleted Is Nothing) Then
                Me.CallLoggingServiceCodeAlreadyExistsOperationCompleted = AddressOf Me.OnCallLoggingServiceCodeAlreadyExistsOperationCompleted
            End If
            Me.InvokeAsync("CallLoggingServiceCodeAlreadyExists", New Object() {CLServiceCode}, Me.CallLoggingServiceCodeAlreadyExistsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards Results for the Boolean answer.
        ''' </summary>
        Private Sub OnCallLoggingServiceCodeAlreadyExistsOperationCompleted(ByVal arg As Object)
            If (Not (Me.CallLoggingServiceCodeAlreadyExistsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CallLoggingServiceCodeAlreadyExistsCompleted(Me, New CallLoggingServiceCodeAlreadyExistsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Shadows hides the base CancelAsync by name while only forwarding to it, so behaviour
        ''' matches whichever one is called.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            ' Cancels the pending asynchronous call started with the same userState object; calls
            ' started through the overloads that pass Nothing carry no distinct state for this to
            ' pick out.
            MyBase.CancelAsync(userState)
        End Sub
    End Class
    
End Namespace
