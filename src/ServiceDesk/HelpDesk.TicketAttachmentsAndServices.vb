' Calls a remote help-desk SOAP web service for ticket and ticket-response attachments and for
' service records. Most remote operations here are offered in three forms, though the attachment
' upload has only its two asynchronous forms in this code. The blocking form calls Invoke and
' casts the first element of the returned array. The stateless Async overload forwards Nothing as
' userState. The stateful Async overload lazily caches a callback delegate in a per-operation
' field and passes it to InvokeAsync. When a request finishes, the matching private
' On...OperationCompleted callback unwraps InvokeCompletedEventArgs and raises the ...Completed
' event: typed args for operations that return data, plain AsyncCompletedEventArgs for those that
' return nothing.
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
        Public Overloads Sub AddTicketAttachmentsAsync(ByVal objTicketAttachmentProperty As AttachmentProperties)
            ' Passing Nothing as userState means completions of several overlapping calls cannot
            ' be told apart by UserState in the handler; use the two-argument overload when
            ' results must be matched to requests.
            Me.AddTicketAttachmentsAsync(objTicketAttachmentProperty, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AddTicketAttachmentsAsync(ByVal objTicketAttachmentProperty As AttachmentProperties, ByVal userState As Object)
            ' The completion delegate is created on first use and kept in this field, so later
            ' calls on the same proxy instance reuse one delegate instead of allocating a new one
            ' each time.
            If (Me.AddTicketAttachmentsOperationCompleted Is Nothing) Then
                Me.AddTicketAttachmentsOperationCompleted = AddressOf Me.OnAddTicketAttachmentsOperationCompleted
            End If
            ' InvokeAsync returns immediately. The argument array is serialized positionally, so
            ' its order must match the web method's parameters. Completion is posted back through
            ' the synchronization context captured at this call, so in a UI the event fires on the
            ' calling thread. userState also keys CancelAsync, so a non-Nothing value should not
            ' be reused while an earlier call with it is still pending.
            Me.InvokeAsync("AddTicketAttachments", New Object() {objTicketAttachmentProperty}, Me.AddTicketAttachmentsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once per asynchronous request, whether it succeeded, faulted or was cancelled; arg
        ''' is the InvokeCompletedEventArgs built by the base class.
        ''' </summary>
        Private Sub OnAddTicketAttachmentsOperationCompleted(ByVal arg As Object)
            ' Tests the hidden backing field of the AddTicketAttachmentsCompleted event, so the
            ' event-args object is built only when a handler is attached; with no handler the
            ' outcome is silently dropped.
            If (Not (Me.AddTicketAttachmentsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Faults and transport exceptions arrive in Error instead of being thrown, so
                ' handlers must check Error and Cancelled before using anything derived from
                ' Results.
                RaiseEvent AddTicketAttachmentsCompleted(Me, New AddTicketAttachmentsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateTicketMessage", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub UpdateTicketMessage(ByVal TicketID As String, ByVal FileName As String)
            ' Blocking call. The array Invoke returns is discarded because this operation has no
            ' return value. A server fault is thrown here as a SoapException.
            Me.Invoke("UpdateTicketMessage", New Object() {TicketID, FileName})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UpdateTicketMessageAsync(ByVal TicketID As String, ByVal FileName As String)
            ' Forwards Nothing as userState to the three-argument overload.
            Me.UpdateTicketMessageAsync(TicketID, FileName, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UpdateTicketMessageAsync(ByVal TicketID As String, ByVal FileName As String, ByVal userState As Object)
            ' Lazily creates and caches the delegate used for every UpdateTicketMessage completion
            ' on this proxy.
            If (Me.UpdateTicketMessageOperationCompleted Is Nothing) Then
                Me.UpdateTicketMessageOperationCompleted = AddressOf Me.OnUpdateTicketMessageOperationCompleted
            End If
            ' The two-element array carries TicketID then FileName in the web method's parameter
            ' order; swapping them would send each value under the wrong parameter.
            Me.InvokeAsync("UpdateTicketMessage", New Object() {TicketID, FileName}, Me.UpdateTicketMessageOperationCompleted, userState)
        End Sub
        
        Private Sub OnUpdateTicketMessageOperationCompleted(ByVal arg As Object)
            ' Skips raising when no handler is subscribed, avoiding the args allocation.
            If (Not (Me.UpdateTicketMessageCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Plain AsyncCompletedEventArgs is used because this operation returns no data;
                ' only Error, Cancelled and UserState reach the handler.
                RaiseEvent UpdateTicketMessageCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateTicketResponseMessage", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub UpdateTicketResponseMessage(ByVal TicketResponseID As String, ByVal FileName As String)
            ' Synchronous; returns only after the server responds, and discards the empty result
            ' array.
            Me.Invoke("UpdateTicketResponseMessage", New Object() {TicketResponseID, FileName})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UpdateTicketResponseMessageAsync(ByVal TicketResponseID As String, ByVal FileName As String)
            ' Stateless form; completions carry Nothing in UserState.
            Me.UpdateTicketResponseMessageAsync(TicketResponseID, FileName, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UpdateTicketResponseMessageAsync(ByVal TicketResponseID As String, ByVal FileName As String, ByVal userState As Object)
            ' Same one-time delegate caching as the other operations, in a field used only by
            ' UpdateTicketResponseMessage.
            If (Me.UpdateTicketResponseMessageOperationCompleted Is Nothing) Then
                Me.UpdateTicketResponseMessageOperationCompleted = AddressOf Me.OnUpdateTicketResponseMessageOperationCompleted
            End If
            ' Sends TicketResponseID first and FileName second, matching the synchronous method's
            ' parameter order.
            Me.InvokeAsync("UpdateTicketResponseMessage", New Object() {TicketResponseID, FileName}, Me.UpdateTicketResponseMessageOperationCompleted, userState)
        End Sub
        
        Private Sub OnUpdateTicketResponseMessageOperationCompleted(ByVal arg As Object)
            ' Event backing-field check; no handler means nothing is raised and any Error is not
            ' surfaced.
            If (Not (Me.UpdateTicketResponseMessageCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' No Results are forwarded since the web method returns nothing.
                RaiseEvent UpdateTicketResponseMessageCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AddTicketResponseAttachments", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddTicketResponseAttachments(ByVal objTicketResponseAttachmentProperty As ResponseAttachmentProperties) As ResponseAttachmentProperties
            ' For a wrapped document/literal response the return value is the first element of
            ' results; this operation has no out parameters, so only index 0 is used.
            Dim results() As Object = Me.Invoke("AddTicketResponseAttachments", New Object() {objTicketResponseAttachmentProperty})
            ' With Option Strict Off, CType performs the cast at run time; a response without a
            ' value yields Nothing rather than an exception.
            Return CType(results(0),ResponseAttachmentProperties)
        End Function
        
        '''<remarks/>
        Public Overloads Sub AddTicketResponseAttachmentsAsync(ByVal objTicketResponseAttachmentProperty As ResponseAttachmentProperties)
            ' Delegates to the stateful overload with Nothing.
            Me.AddTicketResponseAttachmentsAsync(objTicketResponseAttachmentProperty, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AddTicketResponseAttachmentsAsync(ByVal objTicketResponseAttachmentProperty As ResponseAttachmentProperties, ByVal userState As Object)
            ' The delegate is created once per proxy instance and reused.
            If (Me.AddTicketResponseAttachmentsOperationCompleted Is Nothing) Then
                Me.AddTicketResponseAttachmentsOperationCompleted = AddressOf Me.OnAddTicketResponseAttachmentsOperationCompleted
            End If
            ' The single argument is the full ResponseAttachmentProperties object, which the XML
            ' serializer turns into the request body.
            Me.InvokeAsync("AddTicketResponseAttachments", New Object() {objTicketResponseAttachmentProperty}, Me.AddTicketResponseAttachmentsOperationCompleted, userState)
        End Sub
        
        Private Sub OnAddTicketResponseAttachmentsOperationCompleted(ByVal arg As Object)
            ' Avoids building typed args when nobody listens.
            If (Not (Me.AddTicketResponseAttachmentsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is passed through so the typed args can expose the
                ' ResponseAttachmentProperties returned by the server.
                RaiseEvent AddTicketResponseAttachmentsCompleted(Me, New AddTicketResponseAttachmentsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateTicketAttachment", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub UpdateTicketAttachment(ByVal TicketAttachmentID As String, ByVal FileName As String)
            ' Blocking, with no return value; failures surface only as exceptions from Invoke.
            Me.Invoke("UpdateTicketAttachment", New Object() {TicketAttachmentID, FileName})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UpdateTicketAttachmentAsync(ByVal TicketAttachmentID As String, ByVal FileName As String)
            ' Stateless overload; completions cannot be correlated by UserState.
            Me.UpdateTicketAttachmentAsync(TicketAttachmentID, FileName, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UpdateTicketAttachmentAsync(ByVal TicketAttachmentID As String, ByVal FileName As String, ByVal userState As Object)
            ' Caches the completion delegate on first asynchronous use.
            If (Me.UpdateTicketAttachmentOperationCompleted Is Nothing) Then
                Me.UpdateTicketAttachmentOperationCompleted = AddressOf Me.OnUpdateTicketAttachmentOperationCompleted
            End If
            ' Argument order is TicketAttachmentID then FileName, matching the synchronous
            ' signature.
            Me.InvokeAsync("UpdateTicketAttachment", New Object() {TicketAttachmentID, FileName}, Me.UpdateTicketAttachmentOperationCompleted, userState)
        End Sub
        
        Private Sub OnUpdateTicketAttachmentOperationCompleted(ByVal arg As Object)
            ' Checks for subscribers through the hidden event field.
            If (Not (Me.UpdateTicketAttachmentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The operation returns nothing, so plain AsyncCompletedEventArgs suffices.
                RaiseEvent UpdateTicketAttachmentCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateTicketResponseAttachment", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub UpdateTicketResponseAttachment(ByVal TicketResponseAttachmentID As String, ByVal FileName As String)
            ' Synchronous update keyed by TicketResponseAttachmentID; the Invoke result is
            ' ignored.
            Me.Invoke("UpdateTicketResponseAttachment", New Object() {TicketResponseAttachmentID, FileName})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UpdateTicketResponseAttachmentAsync(ByVal TicketResponseAttachmentID As String, ByVal FileName As String)
            ' Forwards Nothing as userState.
            Me.UpdateTicketResponseAttachmentAsync(TicketResponseAttachmentID, FileName, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UpdateTicketResponseAttachmentAsync(ByVal TicketResponseAttachmentID As String, ByVal FileName As String, ByVal userState As Object)
            ' One delegate per proxy, created lazily.
            If (Me.UpdateTicketResponseAttachmentOperationCompleted Is Nothing) Then
                Me.UpdateTicketResponseAttachmentOperationCompleted = AddressOf Me.OnUpdateTicketResponseAttachmentOperationCompleted
            End If
            ' Array order TicketResponseAttachmentID, FileName must match the web method's
            ' parameters.
            Me.InvokeAsync("UpdateTicketResponseAttachment", New Object() {TicketResponseAttachmentID, FileName}, Me.UpdateTicketResponseAttachmentOperationCompleted, userState)
        End Sub
        
        Private Sub OnUpdateTicketResponseAttachmentOperationCompleted(ByVal arg As Object)
            ' No handler means the completion is dropped.
            If (Not (Me.UpdateTicketResponseAttachmentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Only error, cancellation and state are reported for this no-result operation.
                RaiseEvent UpdateTicketResponseAttachmentCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LoadTicketAttachments", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LoadTicketAttachments(ByVal TicketID As String) As AttachmentProperties()
            ' Sends one string argument and blocks until the array of attachments is returned.
            Dim results() As Object = Me.Invoke("LoadTicketAttachments", New Object() {TicketID})
            ' Casts the first result to an array. If the response omits the array element the
            ' result is Nothing, while an empty element gives an empty array, so callers should
            ' handle both.
            Return CType(results(0),AttachmentProperties())
        End Function
        
        '''<remarks/>
        Public Overloads Sub LoadTicketAttachmentsAsync(ByVal TicketID As String)
            ' Stateless overload forwarding Nothing.
            Me.LoadTicketAttachmentsAsync(TicketID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub LoadTicketAttachmentsAsync(ByVal TicketID As String, ByVal userState As Object)
            ' Lazily creates the cached completion delegate.
            If (Me.LoadTicketAttachmentsOperationCompleted Is Nothing) Then
                Me.LoadTicketAttachmentsOperationCompleted = AddressOf Me.OnLoadTicketAttachmentsOperationCompleted
            End If
            ' TicketID is the only argument.
            Me.InvokeAsync("LoadTicketAttachments", New Object() {TicketID}, Me.LoadTicketAttachmentsOperationCompleted, userState)
        End Sub
        
        Private Sub OnLoadTicketAttachmentsOperationCompleted(ByVal arg As Object)
            ' Raises only when a handler exists.
            If (Not (Me.LoadTicketAttachmentsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results carries the attachment array for the typed args.
                RaiseEvent LoadTicketAttachmentsCompleted(Me, New LoadTicketAttachmentsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LoadTicketResponseAttachments", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LoadTicketResponseAttachments(ByVal TicketResponseID As String) As ResponseAttachmentProperties()
            ' Blocking call returning the attachments for one ticket response.
            Dim results() As Object = Me.Invoke("LoadTicketResponseAttachments", New Object() {TicketResponseID})
            ' The same Nothing-versus-empty-array case applies as in LoadTicketAttachments.
            Return CType(results(0),ResponseAttachmentProperties())
        End Function
        
        '''<remarks/>
        Public Overloads Sub LoadTicketResponseAttachmentsAsync(ByVal TicketResponseID As String)
            ' Forwards Nothing as userState.
            Me.LoadTicketResponseAttachmentsAsync(TicketResponseID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub LoadTicketResponseAttachmentsAsync(ByVal TicketResponseID As String, ByVal userState As Object)
            ' Delegate cached for reuse across calls.
            If (Me.LoadTicketResponseAttachmentsOperationCompleted Is Nothing) Then
                Me.LoadTicketResponseAttachmentsOperationCompleted = AddressOf Me.OnLoadTicketResponseAttachmentsOperationCompleted
            End If
            ' Single TicketResponseID argument.
            Me.InvokeAsync("LoadTicketResponseAttachments", New Object() {TicketResponseID}, Me.LoadTicketResponseAttachmentsOperationCompleted, userState)
        End Sub
        
        Private Sub OnLoadTicketResponseAttachmentsOperationCompleted(ByVal arg As Object)
            ' Subscriber check through the event backing field.
            If (Not (Me.LoadTicketResponseAttachmentsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards Results so the handler can read the returned array.
                RaiseEvent LoadTicketResponseAttachmentsCompleted(Me, New LoadTicketResponseAttachmentsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AddService", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddService(ByVal objServiceProperty As ServiceProperties) As String
            ' Sends the whole ServiceProperties object and blocks for a string reply.
            Dim results() As Object = Me.Invoke("AddService", New Object() {objServiceProperty})
            ' A missing string in the response yields Nothing rather than an exception.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub AddServiceAsync(ByVal objServiceProperty As ServiceProperties)
            ' Stateless overload.
            Me.AddServiceAsync(objServiceProperty, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AddServiceAsync(ByVal objServiceProperty As ServiceProperties, ByVal userState As Object)
            ' Cached delegate shared by all AddService completions on this proxy.
            If (Me.AddServiceOperationCompleted Is Nothing) Then
                Me.AddServiceOperationCompleted = AddressOf Me.OnAddServiceOperationCompleted
            End If
            ' One-element argument array holding the ServiceProperties object.
            Me.InvokeAsync("AddService", New Object() {objServiceProperty}, Me.AddServiceOperationCompleted, userState)
        End Sub
        
        Private Sub OnAddServiceOperationCompleted(ByVal arg As Object)
            ' Completion is dropped when no handler is attached.
            If (Not (Me.AddServiceCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results carries the returned string to the typed args.
                RaiseEvent AddServiceCompleted(Me, New AddServiceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/EditService", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function EditService(ByVal ServiceCodeAsKey As String, ByVal objServiceProperty As ServiceProperties) As Boolean
            ' Two arguments in order: the key string, then the ServiceProperties object.
            Dim results() As Object = Me.Invoke("EditService", New Object() {ServiceCodeAsKey, objServiceProperty})
            ' CType(Nothing, Boolean) evaluates to False, so a response lacking a value reads as
            ' False rather than failing.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub EditServiceAsync(ByVal ServiceCodeAsKey As String, ByVal objServiceProperty As ServiceProperties)
            ' Forwards Nothing as userState.
            Me.EditServiceAsync(ServiceCodeAsKey, objServiceProperty, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub EditServiceAsync(ByVal ServiceCodeAsKey As String, ByVal objServiceProperty As ServiceProperties, ByVal userState As Object)
            ' Lazily creates the completion delegate.
            If (Me.EditServiceOperationCompleted Is Nothing) Then
                Me.EditServiceOperationCompleted = AddressOf Me.OnEditServiceOperationCompleted
            End If
            ' The argument order must match EditService: key first, properties second.
            Me.InvokeAsync("EditService", New Object() {ServiceCodeAsKey, objServiceProperty}, Me.EditServiceOperationCompleted, userState)
        End Sub
        
        Private Sub OnEditServiceOperationCompleted(ByVal arg As Object)
            ' Only builds args when a handler is present.
            If (Not (Me.EditServiceCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Typed args so the handler can read the Boolean result.
                RaiseEvent EditServiceCompleted(Me, New EditServiceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteService", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub DeleteService(ByVal ServiceCode As String)
            ' Blocking call with no return value; a server fault is the only failure signal.
            Me.Invoke("DeleteService", New Object() {ServiceCode})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DeleteServiceAsync(ByVal ServiceCode As String)
            ' Stateless overload.
            Me.DeleteServiceAsync(ServiceCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DeleteServiceAsync(ByVal ServiceCode As String, ByVal userState As Object)
            ' Caches the delegate on first use.
            If (Me.DeleteServiceOperationCompleted Is Nothing) Then
                Me.DeleteServiceOperationCompleted = AddressOf Me.OnDeleteServiceOperationCompleted
            End If
            ' The single ServiceCode is the only request argument.
            Me.InvokeAsync("DeleteService", New Object() {ServiceCode}, Me.DeleteServiceOperationCompleted, userState)
        End Sub
        
        Private Sub OnDeleteServiceOperationCompleted(ByVal arg As Object)
            ' Event backing-field check.
            If (Not (Me.DeleteServiceCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' No result data, so plain AsyncCompletedEventArgs.
                RaiseEvent DeleteServiceCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ActivateDeactivateService", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub ActivateDeactivateService(ByVal ServiceCode As String, ByVal ActiveValue As String)
            ' ActiveValue is sent as a string, not a Boolean, so the text is passed to the server
            ' unchanged.
            Me.Invoke("ActivateDeactivateService", New Object() {ServiceCode, ActiveValue})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ActivateDeactivateServiceAsync(ByVal ServiceCode As String, ByVal ActiveValue As String)
            ' Forwards Nothing as userState.
            Me.ActivateDeactivateServiceAsync(ServiceCode, ActiveValue, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ActivateDeactivateServiceAsync(ByVal ServiceCode As String, ByVal ActiveValue As String, ByVal userState As Object)
            ' Delegate created once per proxy.
            If (Me.ActivateDeactivateServiceOperationCompleted Is Nothing) Then
                Me.ActivateDeactivateServiceOperationCompleted = AddressOf Me.OnActivateDeactivateServiceOperationCompleted
            End If
            ' Order ServiceCode, ActiveValue matches the synchronous method.
            Me.InvokeAsync("ActivateDeactivateService", New Object() {ServiceCode, ActiveValue}, Me.ActivateDeactivateServiceOperationCompleted, userState)
        End Sub
        
        Private Sub OnActivateDeactivateServiceOperationCompleted(ByVal arg As Object)
            ' Skips raising when nobody subscribed.
            If (Not (Me.ActivateDeactivateServiceCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Reports only completion status, since the operation returns nothing.
                RaiseEvent ActivateDeactivateServiceCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/IsServiceUsed", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function IsServiceUsed(ByVal ServiceCode As String) As Boolean
            ' Blocking query with one ServiceCode argument.
            Dim results() As Object = Me.Invoke("IsServiceUsed", New Object() {ServiceCode})
            ' An absent Boolean value converts to False, which the caller cannot tell apart from a
            ' real False answer.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub IsServiceUsedAsync(ByVal ServiceCode As String)
            ' Stateless overload.
            Me.IsServiceUsedAsync(ServiceCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub IsServiceUsedAsync(ByVal ServiceCode As String, ByVal userState As Object)
            ' Lazily caches the completion delegate.
            If (Me.IsServiceUsedOperationCompleted Is Nothing) Then
                Me.IsServiceUsedOperationCompleted = AddressOf Me.OnIsServiceUsedOperationCompleted
            End If
            ' Single-argument request.
            Me.InvokeAsync("IsServiceUsed", New Object() {ServiceCode}, Me.IsServiceUsedOperationCompleted, userState)
        End Sub
        
        Private Sub OnIsServiceUsedOperationCompleted(ByVal arg As Object)
            ' Raises only when handlers exist.
            If (Not (Me.IsServiceUsedCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Typed args expose the Boolean result from Results.
                RaiseEvent IsServiceUsedCompleted(Me, New IsServiceUsedCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LoadServiceNames", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LoadServiceNames() As ServiceProperties()
            ' New Object(-1) {} is a zero-length array, because VB array bounds give the upper
            ' index and -1 means no elements; it matches a web method with no parameters.
            Dim results() As Object = Me.Invoke("LoadServiceNames", New Object(-1) {})
            ' The first result is cast to a ServiceProperties array and may be Nothing or empty.
            Return CType(results(0),ServiceProperties())
        End Function
        
        '''<remarks/>
        Public Overloads Sub LoadServiceNamesAsync()
            ' The only argument forwarded is Nothing as userState.
            Me.LoadServiceNamesAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub LoadServiceNamesAsync(ByVal userState As Object)
            ' Delegate cached for all LoadServiceNames completions.
            If (Me.LoadServiceNamesOperationCompleted Is Nothing) Then
                Me.LoadServiceNamesOperationCompleted = AddressOf Me.OnLoadServiceNamesOperationCompleted
            End If
            ' Again sends an empty argument array, since the operation takes no parameters.
            Me.InvokeAsync("LoadServiceNames", New Object(-1) {}, Me.LoadServiceNamesOperationCompleted, userState)
        End Sub
        
        Private Sub OnLoadServiceNamesOperationCompleted(ByVal arg As Object)
            ' Backing-field check before building args.
            If (Not (Me.LoadServiceNamesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results carries the ServiceProperties array to the typed args.
                RaiseEvent LoadServiceNamesCompleted(Me, New LoadServiceNamesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LoadServiceName", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LoadServiceName(ByVal ServiceID As String, ByVal OnlyActiveServices As Boolean) As String
            ' OnlyActiveServices is boxed into the Object array and serialized as a boolean after
            ' ServiceID.
            Dim results() As Object = Me.Invoke("LoadServiceName", New Object() {ServiceID, OnlyActiveServices})
            ' The returned string may be Nothing if the response has no value.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub LoadServiceNameAsync(ByVal ServiceID As String, ByVal OnlyActiveServices As Boolean)
            ' Forwards Nothing as userState.
            Me.LoadServiceNameAsync(ServiceID, OnlyActiveServices, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub LoadServiceNameAsync(ByVal ServiceID As String, ByVal OnlyActiveServices As Boolean, ByVal userState As Object)
            ' Lazily creates the cached delegate.
            If (Me.LoadServiceNameOperationCompleted Is Nothing) Then
                Me.LoadServiceNameOperationCompleted = AddressOf Me.OnLoadServiceNameOperationCompleted
            End If
            ' Argument order ServiceID, OnlyActiveServices must match the synchronous method.
            Me.InvokeAsync("LoadServiceName", New Object() {ServiceID, OnlyActiveServices}, Me.LoadServiceNameOperationCompleted, userState)
        End Sub
        
        Private Sub OnLoadServiceNameOperationCompleted(ByVal arg As Object)
            ' Completion is dropped when no handler is attached.
            If (Not (Me.LoadServiceNameCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Typed args carry the returned string from Results to the handler.
                RaiseEvent LoadServiceNameCompleted(Me, New LoadServiceNameCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
