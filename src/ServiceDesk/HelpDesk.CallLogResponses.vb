' Exposes help-desk call-log operations of a remote SOAP service as proxy methods: escalation
' lookup, last-viewed updates, locking, responses, attachments, message file names and closing a
' call. Each operation has a blocking method that passes its arguments to the base Invoke and
' casts the first returned element. Two Async overloads start the same request through
' InvokeAsync. A private handler wraps the completion data in event args and raises the matching
' Completed event. Each operation's callback delegate is kept in an instance field, created on the
' first async call and reused afterwards.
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
        
        ''' <summary>
        ''' Runs when an async UpdateCallLogCompletedStatus request finishes. The operation returns
        ''' nothing, so only the error, the cancellation flag and the user state are forwarded, in a
        ''' plain AsyncCompletedEventArgs with no result.
        ''' </summary>
        Private Sub OnUpdateCallLogCompletedStatusOperationCompleted(ByVal arg As Object)
            ' UpdateCallLogCompletedStatusCompletedEvent is the backing delegate VB keeps for the
            ' UpdateCallLogCompletedStatusCompleted event. It is Nothing while no handler is
            ' attached, so event args are built only when someone is listening.
            If (Not (Me.UpdateCallLogCompletedStatusCompletedEvent) Is Nothing) Then
                ' InvokeAsync hands the callback a single Object, which is an
                ' InvokeCompletedEventArgs carrying Results, Error, Cancelled and UserState; this
                ' cast recovers those fields.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A failed or cancelled call is not thrown here. The exception travels in Error,
                ' and handlers must check Error and Cancelled themselves.
                RaiseEvent UpdateCallLogCompletedStatusCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Maps the method to a SOAP operation. The SOAPAction and the request and response
        ''' namespaces must match the service description. Literal use sends plain XML without
        ''' encoding type attributes, and Wrapped style nests the parameters inside an element named
        ''' after the operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LoadCallLogEscalatedToUserID", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LoadCallLogEscalatedToUserID(ByVal CallLogID As String) As String()
            ' Invoke serializes the array by position, so element order must follow the declared
            ' parameter order. The name string is how the base class finds this method and its
            ' attribute, so renaming the method without changing the string breaks the call. A
            ' SOAP fault surfaces here as an exception.
            Dim results() As Object = Me.Invoke("LoadCallLogEscalatedToUserID", New Object() {CallLogID})
            ' The return value sits at index 0. CType passes a Nothing reference straight through,
            ' so callers can get Nothing here as well as an empty array.
            Return CType(results(0),String())
        End Function
        
        ''' <summary>
        ''' Convenience overload that supplies Nothing as user state, so completions started this
        ''' way cannot be told apart by UserState.
        ''' </summary>
        Public Overloads Sub LoadCallLogEscalatedToUserIDAsync(ByVal CallLogID As String)
            Me.LoadCallLogEscalatedToUserIDAsync(CallLogID, Nothing)
        End Sub
        
        Public Overloads Sub LoadCallLogEscalatedToUserIDAsync(ByVal CallLogID As String, ByVal userState As Object)
            ' The completion delegate is built lazily on the first async call and stored, so later
            ' calls of this operation on the same instance reuse the same delegate.
            If (Me.LoadCallLogEscalatedToUserIDOperationCompleted Is Nothing) Then
                Me.LoadCallLogEscalatedToUserIDOperationCompleted = AddressOf Me.OnLoadCallLogEscalatedToUserIDOperationCompleted
            End If
            ' InvokeAsync returns at once. The outcome arrives later through
            ' OnLoadCallLogEscalatedToUserIDOperationCompleted, posted to the synchronization
            ' context captured when the call started, and userState comes back unchanged on the
            ' event args.
            Me.InvokeAsync("LoadCallLogEscalatedToUserID", New Object() {CallLogID}, Me.LoadCallLogEscalatedToUserIDOperationCompleted, userState)
        End Sub
        
        Private Sub OnLoadCallLogEscalatedToUserIDOperationCompleted(ByVal arg As Object)
            If (Not (Me.LoadCallLogEscalatedToUserIDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Unlike the no-result handlers, this one also forwards Results, so the returned
                ' String array can reach the handler once it has checked Error and Cancelled.
                RaiseEvent LoadCallLogEscalatedToUserIDCompleted(Me, New LoadCallLogEscalatedToUserIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Records who last viewed a call log. The operation is declared as a Sub, so the service
        ''' sends back an empty response and there is nothing to cast.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateCallLogLastViewedByUserID", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub UpdateCallLogLastViewedByUserID(ByVal CallLogID As String, ByVal ViewedByUserID As String)
            ' The Object array returned by Invoke is discarded because the operation has no return
            ' value. A fault still raises an exception to the caller.
            Me.Invoke("UpdateCallLogLastViewedByUserID", New Object() {CallLogID, ViewedByUserID})
        End Sub
        
        ''' <summary>
        ''' Shorter overload that forwards Nothing as user state to the three-argument version.
        ''' </summary>
        Public Overloads Sub UpdateCallLogLastViewedByUserIDAsync(ByVal CallLogID As String, ByVal ViewedByUserID As String)
            Me.UpdateCallLogLastViewedByUserIDAsync(CallLogID, ViewedByUserID, Nothing)
        End Sub
        
        Public Overloads Sub UpdateCallLogLastViewedByUserIDAsync(ByVal CallLogID As String, ByVal ViewedByUserID As String, ByVal userState As Object)
            If (Me.UpdateCallLogLastViewedByUserIDOperationCompleted Is Nothing) Then
                Me.UpdateCallLogLastViewedByUserIDOperationCompleted = AddressOf Me.OnUpdateCallLogLastViewedByUserIDOperationCompleted
            End If
            ' Both identifiers go into the request in the order CallLogID, ViewedByUserID,
            ' matching the declared parameters from which the wrapped request element is built.
            Me.InvokeAsync("UpdateCallLogLastViewedByUserID", New Object() {CallLogID, ViewedByUserID}, Me.UpdateCallLogLastViewedByUserIDOperationCompleted, userState)
        End Sub
        
        Private Sub OnUpdateCallLogLastViewedByUserIDOperationCompleted(ByVal arg As Object)
            If (Not (Me.UpdateCallLogLastViewedByUserIDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' No result is carried, so a plain AsyncCompletedEventArgs is raised. It reports
                ' only whether the update succeeded, failed or was cancelled.
                RaiseEvent UpdateCallLogLastViewedByUserIDCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends a whole LockProperties object, which the XML serializer writes as a nested
        ''' element. The public serializable members of that type become child elements of the
        ''' request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LockCallLog", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub LockCallLog(ByVal objCallLockProperty As LockProperties)
            ' Lock and unlock are separate requests, and this proxy keeps no lock state between
            ' them. Pairing LockCallLog with a later UnlockCallLog is the caller's job.
            Me.Invoke("LockCallLog", New Object() {objCallLockProperty})
        End Sub
        
        Public Overloads Sub LockCallLogAsync(ByVal objCallLockProperty As LockProperties)
            Me.LockCallLogAsync(objCallLockProperty, Nothing)
        End Sub
        
        Public Overloads Sub LockCallLogAsync(ByVal objCallLockProperty As LockProperties, ByVal userState As Object)
            ' LockCallLogOperationCompleted is shared by every async lock request from this
            ' instance. The user state, not the delegate, tells overlapping calls apart.
            If (Me.LockCallLogOperationCompleted Is Nothing) Then
                Me.LockCallLogOperationCompleted = AddressOf Me.OnLockCallLogOperationCompleted
            End If
            ' The single LockProperties argument is wrapped in a one-element array, because
            ' InvokeAsync takes parameters only as an Object array.
            Me.InvokeAsync("LockCallLog", New Object() {objCallLockProperty}, Me.LockCallLogOperationCompleted, userState)
        End Sub
        
        Private Sub OnLockCallLogOperationCompleted(ByVal arg As Object)
            If (Not (Me.LockCallLogCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises LockCallLogCompleted without a result, so a failed lock shows up only as
                ' a non-Nothing Error.
                RaiseEvent LockCallLogCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Mirrors LockCallLog with the same LockProperties shape, but under its own operation name
        ''' and SOAPAction.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UnlockCallLog", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub UnlockCallLog(ByVal objCallLockProperty As LockProperties)
            ' As with locking, nothing comes back, so a normal return means the service accepted
            ' the unlock without a fault.
            Me.Invoke("UnlockCallLog", New Object() {objCallLockProperty})
        End Sub
        
        Public Overloads Sub UnlockCallLogAsync(ByVal objCallLockProperty As LockProperties)
            Me.UnlockCallLogAsync(objCallLockProperty, Nothing)
        End Sub
        
        Public Overloads Sub UnlockCallLogAsync(ByVal objCallLockProperty As LockProperties, ByVal userState As Object)
            ' The unlock has its own callback field, so unlock completions never fire
            ' LockCallLogCompleted, and a handler on one event does not see the other operation.
            If (Me.UnlockCallLogOperationCompleted Is Nothing) Then
                Me.UnlockCallLogOperationCompleted = AddressOf Me.OnUnlockCallLogOperationCompleted
            End If
            Me.InvokeAsync("UnlockCallLog", New Object() {objCallLockProperty}, Me.UnlockCallLogOperationCompleted, userState)
        End Sub
        
        Private Sub OnUnlockCallLogOperationCompleted(ByVal arg As Object)
            If (Not (Me.UnlockCallLogCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises UnlockCallLogCompleted with only error, cancellation and user state.
                RaiseEvent UnlockCallLogCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Asks the service whether a call log is locked. This query and a later LockCallLog are
        ''' two separate round trips, with nothing in this proxy holding the lock state between
        ''' them.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/IsCallLogLocked", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function IsCallLogLocked(ByVal CallLogID As String) As Boolean
            Dim results() As Object = Me.Invoke("IsCallLogLocked", New Object() {CallLogID})
            ' With Option Strict Off, CType converts the boxed value to Boolean; a Nothing in the
            ' slot would become False rather than throw.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub IsCallLogLockedAsync(ByVal CallLogID As String)
            Me.IsCallLogLockedAsync(CallLogID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Async form of the lock query. The Boolean answer reaches handlers through
        ''' IsCallLogLockedCompletedEventArgs rather than as a return value.
        ''' </summary>
        Public Overloads Sub IsCallLogLockedAsync(ByVal CallLogID As String, ByVal userState As Object)
            If (Me.IsCallLogLockedOperationCompleted Is Nothing) Then
                Me.IsCallLogLockedOperationCompleted = AddressOf Me.OnIsCallLogLockedOperationCompleted
            End If
            Me.InvokeAsync("IsCallLogLocked", New Object() {CallLogID}, Me.IsCallLogLockedOperationCompleted, userState)
        End Sub
        
        Private Sub OnIsCallLogLockedOperationCompleted(ByVal arg As Object)
            If (Not (Me.IsCallLogLockedCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is forwarded so the args object can carry the Boolean answer; the other
                ' three fields follow the same pattern as the no-result handlers.
                RaiseEvent IsCallLogLockedCompleted(Me, New IsCallLogLockedCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends a response together with an Attachments string in one request and gets back a
        ''' ResponseProperties object read from the service's reply.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AddResponseToCallLog", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddResponseToCallLog(ByVal objCallLogResponseProperty As ResponseProperties, ByVal Attachments As String) As ResponseProperties
            ' The response object and the attachment string are serialized, in that order, as
            ' separate child elements of the wrapped request.
            Dim results() As Object = Me.Invoke("AddResponseToCallLog", New Object() {objCallLogResponseProperty, Attachments})
            ' The returned ResponseProperties is a new object deserialized from the reply,
            ' distinct from the instance passed in, so values set by the service appear only on
            ' the returned object.
            Return CType(results(0),ResponseProperties)
        End Function
        
        Public Overloads Sub AddResponseToCallLogAsync(ByVal objCallLogResponseProperty As ResponseProperties, ByVal Attachments As String)
            Me.AddResponseToCallLogAsync(objCallLogResponseProperty, Attachments, Nothing)
        End Sub
        
        Public Overloads Sub AddResponseToCallLogAsync(ByVal objCallLogResponseProperty As ResponseProperties, ByVal Attachments As String, ByVal userState As Object)
            ' Uses AddResponseToCallLogOperationCompleted, created once per proxy instance.
            ' Supplying a user state lets a caller match each added response to its completion
            ' when several are in flight.
            If (Me.AddResponseToCallLogOperationCompleted Is Nothing) Then
                Me.AddResponseToCallLogOperationCompleted = AddressOf Me.OnAddResponseToCallLogOperationCompleted
            End If
            Me.InvokeAsync("AddResponseToCallLog", New Object() {objCallLogResponseProperty, Attachments}, Me.AddResponseToCallLogOperationCompleted, userState)
        End Sub
        
        Private Sub OnAddResponseToCallLogOperationCompleted(ByVal arg As Object)
            If (Not (Me.AddResponseToCallLogCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards Results into AddResponseToCallLogCompletedEventArgs so the
                ' ResponseProperties sent back by the service reaches the handler.
                RaiseEvent AddResponseToCallLogCompleted(Me, New AddResponseToCallLogCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Closes a call log and passes the identifier of the closing user. No value comes back, so
        ''' success is the absence of an exception.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CloseLoggedCall", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub CloseLoggedCall(ByVal CallLogID As String, ByVal ClosedByUserID As String)
            ' Both strings are sent as they are; nothing here checks them for Nothing or emptiness
            ' before the request goes out.
            Me.Invoke("CloseLoggedCall", New Object() {CallLogID, ClosedByUserID})
        End Sub
        
        Public Overloads Sub CloseLoggedCallAsync(ByVal CallLogID As String, ByVal ClosedByUserID As String)
            Me.CloseLoggedCallAsync(CallLogID, ClosedByUserID, Nothing)
        End Sub
        
        Public Overloads Sub CloseLoggedCallAsync(ByVal CallLogID As String, ByVal ClosedByUserID As String, ByVal userState As Object)
            If (Me.CloseLoggedCallOperationCompleted Is Nothing) Then
                Me.CloseLoggedCallOperationCompleted = AddressOf Me.OnCloseLoggedCallOperationCompleted
            End If
            ' The identifiers are sent in the same order as in the blocking CloseLoggedCall, so
            ' both paths produce the same request body.
            Me.InvokeAsync("CloseLoggedCall", New Object() {CallLogID, ClosedByUserID}, Me.CloseLoggedCallOperationCompleted, userState)
        End Sub
        
        Private Sub OnCloseLoggedCallOperationCompleted(ByVal arg As Object)
            If (Not (Me.CloseLoggedCallCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Ends an async close by raising CloseLoggedCallCompleted, with Error set if the
                ' service faulted or the transport failed.
                RaiseEvent CloseLoggedCallCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Fetches the responses of one call log as an array of ResponseProperties.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LoadCallLogResponses", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LoadCallLogResponses(ByVal CallLogID As String) As ResponseProperties()
            Dim results() As Object = Me.Invoke("LoadCallLogResponses", New Object() {CallLogID})
            ' This is a reference cast to the array type. The element at index 0 is already
            ' deserialized as a ResponseProperties array, so no element-by-element conversion
            ' happens.
            Return CType(results(0),ResponseProperties())
        End Function
        
        Public Overloads Sub LoadCallLogResponsesAsync(ByVal CallLogID As String)
            Me.LoadCallLogResponsesAsync(CallLogID, Nothing)
        End Sub
        
        Public Overloads Sub LoadCallLogResponsesAsync(ByVal CallLogID As String, ByVal userState As Object)
            If (Me.LoadCallLogResponsesOperationCompleted Is Nothing) Then
                Me.LoadCallLogResponsesOperationCompleted = AddressOf Me.OnLoadCallLogResponsesOperationCompleted
            End If
            ' The single identifier is wrapped in an Object array, as for every other operation,
            ' and the shared completion delegate is passed along.
            Me.InvokeAsync("LoadCallLogResponses", New Object() {CallLogID}, Me.LoadCallLogResponsesOperationCompleted, userState)
        End Sub
        
        Private Sub OnLoadCallLogResponsesOperationCompleted(ByVal arg As Object)
            If (Not (Me.LoadCallLogResponsesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes Results on so the response array can be read from
                ' LoadCallLogResponsesCompletedEventArgs.
                RaiseEvent LoadCallLogResponsesCompleted(Me, New LoadCallLogResponsesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends one attachment described by AttachmentProperties and returns a String from the
        ''' service.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AddCallLogAttachments", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddCallLogAttachments(ByVal objCallLogAttachmentProperty As AttachmentProperties) As String
            Dim results() As Object = Me.Invoke("AddCallLogAttachments", New Object() {objCallLogAttachmentProperty})
            ' The returned String is whatever the service put in the first result slot; this proxy
            ' does not interpret it.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub AddCallLogAttachmentsAsync(ByVal objCallLogAttachmentProperty As AttachmentProperties)
            Me.AddCallLogAttachmentsAsync(objCallLogAttachmentProperty, Nothing)
        End Sub
        
        Public Overloads Sub AddCallLogAttachmentsAsync(ByVal objCallLogAttachmentProperty As AttachmentProperties, ByVal userState As Object)
            If (Me.AddCallLogAttachmentsOperationCompleted Is Nothing) Then
                Me.AddCallLogAttachmentsOperationCompleted = AddressOf Me.OnAddCallLogAttachmentsOperationCompleted
            End If
            ' The delegate field is filled before this line runs, so InvokeAsync always receives a
            ' callback for this operation.
            Me.InvokeAsync("AddCallLogAttachments", New Object() {objCallLogAttachmentProperty}, Me.AddCallLogAttachmentsOperationCompleted, userState)
        End Sub
        
        Private Sub OnAddCallLogAttachmentsOperationCompleted(ByVal arg As Object)
            If (Not (Me.AddCallLogAttachmentsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The String returned by the service reaches handlers through
                ' AddCallLogAttachmentsCompletedEventArgs, built from Results.
                RaiseEvent AddCallLogAttachmentsCompleted(Me, New AddCallLogAttachmentsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Associates a file name with a call log's message. Only the two strings are sent; no file
        ''' contents travel in this request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateCallLogMessage", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub UpdateCallLogMessage(ByVal CallLogID As String, ByVal FileName As String)
            ' Arguments are sent as CallLogID then FileName, matching the parameter order of the
            ' wrapped element.
            Me.Invoke("UpdateCallLogMessage", New Object() {CallLogID, FileName})
        End Sub
        
        Public Overloads Sub UpdateCallLogMessageAsync(ByVal CallLogID As String, ByVal FileName As String)
            Me.UpdateCallLogMessageAsync(CallLogID, FileName, Nothing)
        End Sub
        
        Public Overloads Sub UpdateCallLogMessageAsync(ByVal CallLogID As String, ByVal FileName As String, ByVal userState As Object)
            If (Me.UpdateCallLogMessageOperationCompleted Is Nothing) Then
                Me.UpdateCallLogMessageOperationCompleted = AddressOf Me.OnUpdateCallLogMessageOperationCompleted
            End If
            ' Starts the update without blocking; completion is reported through
            ' UpdateCallLogMessageCompleted.
            Me.InvokeAsync("UpdateCallLogMessage", New Object() {CallLogID, FileName}, Me.UpdateCallLogMessageOperationCompleted, userState)
        End Sub
        
        Private Sub OnUpdateCallLogMessageOperationCompleted(ByVal arg As Object)
            If (Not (Me.UpdateCallLogMessageCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards only error, cancellation and user state, because the update returns
                ' nothing.
                RaiseEvent UpdateCallLogMessageCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same shape as UpdateCallLogMessage, but keyed by a response identifier instead of a
        ''' call-log identifier, and sent under its own operation name and SOAPAction.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateCallLogResponseMessage", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub UpdateCallLogResponseMessage(ByVal CallLogResponseID As String, ByVal FileName As String)
            ' The response identifier comes first and the file name second, as in the method
            ' signature.
            Me.Invoke("UpdateCallLogResponseMessage", New Object() {CallLogResponseID, FileName})
        End Sub
        
        Public Overloads Sub UpdateCallLogResponseMessageAsync(ByVal CallLogResponseID As String, ByVal FileName As String)
            Me.UpdateCallLogResponseMessageAsync(CallLogResponseID, FileName, Nothing)
        End Sub
        
        Public Overloads Sub UpdateCallLogResponseMessageAsync(ByVal CallLogResponseID As String, ByVal FileName As String, ByVal userState As Object)
            If (Me.UpdateCallLogResponseMessageOperationCompleted Is Nothing) Then
                Me.UpdateCallLogResponseMessageOperationCompleted = AddressOf Me.OnUpdateCallLogResponseMessageOperationCompleted
            End If
            ' Uses its own callback field, separate from the call-log message update, so the two
            ' events stay distinct.
            Me.InvokeAsync("UpdateCallLogResponseMessage", New Object() {CallLogResponseID, FileName}, Me.UpdateCallLogResponseMessageOperationCompleted, userState)
        End Sub
        
        Private Sub OnUpdateCallLogResponseMessageOperationCompleted(ByVal arg As Object)
            If (Not (Me.UpdateCallLogResponseMessageCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises UpdateCallLogResponseMessageCompleted without a result value.
                RaiseEvent UpdateCallLogResponseMessageCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Adds an attachment to a response rather than to the call log itself, using
        ''' ResponseAttachmentProperties, and returns a String the same way AddCallLogAttachments
        ''' does.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AddCallLogResponseAttachments", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddCallLogResponseAttachments(ByVal objCallLogResponseAttachmentProperty As ResponseAttachmentProperties) As String
            ' The whole ResponseAttachmentProperties object is serialized as the single wrapped
            ' parameter.
            Dim results() As Object = Me.Invoke("AddCallLogResponseAttachments", New Object() {objCallLogResponseAttachmentProperty})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub AddCallLogResponseAttachmentsAsync(ByVal objCallLogResponseAttachmentProperty As ResponseAttachmentProperties)
            ' Passes Nothing as user state, so several uploads started through this overload
            ' cannot be told apart on completion.
            Me.AddCallLogResponseAttachmentsAsync(objCallLogResponseAttachmentProperty, Nothing)
        End Sub
        
        Public Overloads Sub AddCallLogResponseAttachmentsAsync(ByVal objCallLogResponseAttachmentProperty As ResponseAttachmentProperties, ByVal userState As Object)
            If (Me.AddCallLogResponseAttachmentsOperationCompleted Is Nothing) Then
                Me.AddCallLogResponseAttachmentsOperationCompleted = AddressOf Me.OnAddCallLogResponseAttachmentsOperationCompleted
            End If
            ' Hands the request to InvokeAsync with the lazily created callback; the call returns
            ' before the upload is sent.
            Me.InvokeAsync("AddCallLogResponseAttachments", New Object() {objCallLogResponseAttachmentProperty}, Me.AddCallLogResponseAttachmentsOperationCompleted, userState)
        End Sub
        
        Private Sub OnAddCallLogResponseAttachmentsOperationCompleted(ByVal arg As Object)
            If (Not (Me.AddCallLogResponseAttachmentsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The returned String reaches handlers through
                ' AddCallLogResponseAttachmentsCompletedEventArgs, built from Results.
                RaiseEvent AddCallLogResponseAttachmentsCompleted(Me, New AddCallLogResponseAttachmentsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Updates the stored file name for one call-log attachment, identified by its own
        ''' attachment identifier rather than the call-log identifier.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateCallLogAttachment", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub UpdateCallLogAttachment(ByVal CallLogAttachmentID As String, ByVal FileName As String)
            ' No value is returned, so the Object array from Invoke is ignored.
            Me.Invoke("UpdateCallLogAttachment", New Object() {CallLogAttachmentID, FileName})
        End Sub
        
        Public Overloads Sub UpdateCallLogAttachmentAsync(ByVal CallLogAttachmentID As String, ByVal FileName As String)
            Me.UpdateCallLogAttachmentAsync(CallLogAttachmentID, FileName, Nothing)
        End Sub
        
        Public Overloads Sub UpdateCallLogAttachmentAsync(ByVal CallLogAttachmentID As String, ByVal FileName As String, ByVal userState As Object)
            If (Me.UpdateCallLogAttachmentOperationCompleted Is Nothing) Then
                Me.UpdateCallLogAttachmentOperationCompleted = AddressOf Me.OnUpdateCallLogAttachmentOperationCompleted
            End If
            ' Same arguments in the same order as the blocking form, plus the shared callback and
            ' the caller's user state.
            Me.InvokeAsync("UpdateCallLogAttachment", New Object() {CallLogAttachmentID, FileName}, Me.UpdateCallLogAttachmentOperationCompleted, userState)
        End Sub
        
        Private Sub OnUpdateCallLogAttachmentOperationCompleted(ByVal arg As Object)
            If (Not (Me.UpdateCallLogAttachmentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises UpdateCallLogAttachmentCompleted with only the completion status.
                RaiseEvent UpdateCallLogAttachmentCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Counterpart of UpdateCallLogAttachment for attachments that belong to a response.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateCallLogResponseAttachment", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub UpdateCallLogResponseAttachment(ByVal CallLogResponseAttachmentID As String, ByVal FileName As String)
            ' Sends the response-attachment identifier and the file name, in that order.
            Me.Invoke("UpdateCallLogResponseAttachment", New Object() {CallLogResponseAttachmentID, FileName})
        End Sub
        
        Public Overloads Sub UpdateCallLogResponseAttachmentAsync(ByVal CallLogResponseAttachmentID As String, ByVal FileName As String)
            ' Forwards Nothing as user state to the three-argument overload.
            Me.UpdateCallLogResponseAttachmentAsync(CallLogResponseAttachmentID, FileName, Nothing)
        End Sub
        
        Public Overloads Sub UpdateCallLogResponseAttachmentAsync(ByVal CallLogResponseAttachmentID As String, ByVal FileName As String, ByVal userState As Object)
            If (Me.UpdateCallLogResponseAttachmentOperationCompleted Is Nothing) Then
                Me.UpdateCallLogResponseAttachmentOperationCompleted = AddressOf Me.OnUpdateCallLogResponseAttachmentOperationCompleted
            End If
            ' Starts the request with OnUpdateCallLogResponseAttachmentOperationCompleted as the
            ' callback, created on first use like those of the other operations.
            Me.InvokeAsync("UpdateCallLogResponseAttachment", New Object() {CallLogResponseAttachmentID, FileName}, Me.UpdateCallLogResponseAttachmentOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
